''' <summary>
''' Manages a folder of numbered bitmap files in the groups don, bmp and svd, with the folder path
''' taken from the registry. BringList scans one group with Dir$ and keeps its lowest and highest
''' numbers and its count in form fields; for the don group it also fills ListBox1 through
''' BringNamesFromFiles, which reads text stored after the size recorded in each bitmap's header.
''' Each list entry starts with 50000 minus the file number, so the action buttons can turn the
''' selected entry back into its don file name and then rename, copy or delete that file. Handlers
''' that create a file call BringList for the target group first, because the new name is one below
''' the lowest number that scan leaves in FirstScan. Button6, Button8 and Button7 show and edit a
''' limit value kept in the registry.
''' </summary>
Public Class Form4
    ''' <summary>
    ''' LastScan, FirstScan and NoOffFiles hold the highest number, lowest number and file count of
    ''' whichever group BringList scanned last. FirstScan is 0 when Dir$ found no file of that group
    ''' at all.
    ''' </summary>
    Dim LastScan As Integer
    Dim FirstScan As Integer
    ''' <summary>
    ''' File number from FreeFile for the bitmap that BringNamesFromFiles is reading.
    ''' </summary>
    Dim FreeFl As Integer
    Dim NoOffFiles As Integer
    Dim SvdLimit As Integer
    ''' <summary>
    ''' Reloaded from the registry on every BringList call; every path the handlers build starts
    ''' from it.
    ''' </summary>
    Dim PathName As String
    Dim FileName As String
    ''' <summary>
    ''' Text of the limit when the editor was opened, used by Button8 if the box is left empty.
    ''' </summary>
    Dim OldSvdLimit As String
    Private Sub Form4_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Tmr4 is stopped in Form4_Load and started again here however the form is closed.
        Tmr4.Start()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' With nothing selected, the button is flagged for blinking through ItemToBlink and Tmr3.
        ' A click while NoOfBlink is already 1 or 2 leaves the running blink alone.
        If ListBox1.SelectedIndex < 0 Then
            If NoOfBlink <> 1 And NoOfBlink <> 2 Then
                ItemToBlink = "F4B2"
                NoOfBlink = 1
                Tmr3.Interval = 100
                Tmr3.Start()
            End If
            Return
        End If
        Form1.clear()
        If FirstTime <> 0 Then Form1.EndEGU()
        ' Scans the bmp group only to learn its lowest number. FirstScan 0 means no bmp file
        ' matched, giving bmp50001; otherwise the new name goes one below the lowest, e.g. 49990
        ' gives bmp49989. A lowest number of exactly 0 is treated like no files, and if names
        ' match Dir$ but fail the checks, FirstScan stays 1000000 and the name becomes bmp999999.
        BringList("bmp")
        If FirstScan = 0 Then
            FirstScan = 50001
        Else
            FirstScan = FirstScan - 1
        End If
        Dim NewName = ""
        Dim Ofile As String
        ' Str$ puts a blank before non-negative numbers, which Mid$ from position 2 drops;
        ' negative numbers carry no blank, so -3 gives bmp-3.bmp.
        If FirstScan >= 0 Then
            NewName = "bmp" & Mid$(Str$(FirstScan), 2) & ".bmp"
        Else
            NewName = "bmp" & Str(FirstScan) & ".bmp"
        End If
        Dim Ovd As String
        ' Subtracting the entry's leading number from 50000 undoes BringNamesFromFiles, e.g. entry
        ' 49877 gives don123.bmp.
        Ovd = ListNumberText(ListBox1.Items(ListBox1.SelectedIndex))
        Dim NvdVal As Integer = 50000 - Val(Ovd)
        If NvdVal < 0 Then
            Ofile = "don" & Str(NvdVal) & ".bmp"
        Else
            Ofile = "don" & Mid$(Str$(NvdVal), 2) & ".bmp"
        End If
        Try
            ' Rename moves the file out of the don group. If it fails, PlansInFlow is not raised
            ' and nothing is reported, but the list is still rebuilt.
            Rename(PathName & "\" & Ofile, PathName & "\" & NewName)
            PlansInFlow = PlansInFlow + 1
        Catch
        End Try
        ' Rescanning don also resets NoOffFiles, which the bmp scan had set, before it is shown on
        ' Form1.
        BringList("don")
        Form1.Button15.Text = "(" & Mid(Str$(NoOffFiles), 2) & ") " & "תוכניות שבוצעו"
        Form1.Button8.Text = "(" & Mid(Str$(PlansInFlow), 2) & ") " & "תוכניות בזרימה"
        Tmr1.Interval = 100
        Tmr1.Start()
        Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If ListBox1.SelectedIndex < 0 Then
            If NoOfBlink <> 1 And NoOfBlink <> 2 Then
                ItemToBlink = "F4B5"
                NoOfBlink = 1
                Tmr3.Interval = 100
                Tmr3.Start()
            End If
            Return
        End If
        ' Copies the selected don file into the svd group. FirstScan 0 (no svd files) becomes
        ' 50000 and is then lowered like any other value, so the first copy is svd49999.
        BringList("svd")
        If FirstScan = 0 Then
            FirstScan = 50000
        End If
        FirstScan = FirstScan - 1
        Dim NewName = ""
        Dim Ofile As String
        If FirstScan >= 0 Then
            NewName = "svd" & Mid$(Str$(FirstScan), 2) & ".bmp"
        Else
            NewName = "svd" & Str(FirstScan) & ".bmp"
        End If
        Dim Ovd As String
        Ovd = ListNumberText(ListBox1.Items(ListBox1.SelectedIndex))
        Dim NvdVal As Integer = 50000 - Val(Ovd)
        If NvdVal < 0 Then
            Ofile = "don" & Str(NvdVal) & ".bmp"
        Else
            Ofile = "don" & Mid$(Str$(NvdVal), 2) & ".bmp"
        End If
        Try
            My.Computer.FileSystem.CopyFile(PathName & "\" & Ofile, PathName & "\" & NewName)
            ' NoOffFiles still holds the svd count from before the copy, so one is added for the
            ' new file. The don list is left as it was.
            Form1.Button17.Text = "(" & Mid(Str$(NoOffFiles + 1), 2) & ") " & "תוכניות שמורות"
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Joins four characters as a little-endian integer, lowest byte first: codes 54, 0, 1, 0 give
    ''' 54 + 65536 = 65590.
    ''' </summary>
    Private Function CvI(ByRef dat4 As String) As Integer
        Dim Ans0 As Integer = Asc(Mid(dat4, 1, 1))
        Dim Ans1 As Integer = Asc(Mid(dat4, 2, 1))
        Dim Ans2 As Integer = Asc(Mid(dat4, 3, 1))
        Dim Ans3 As Integer = Asc(Mid(dat4, 4, 1))
        Return Ans0 + (Ans1 * 256) + (Ans2 * 65536) + (Ans3 * 16777216)
    End Function
    ''' <summary>
    ''' Adds one ListBox1 entry for a don file that BringList has already checked. The name's number
    ''' is shown as 50000 minus it, right-aligned in six places: don123.bmp gives " 49877", and
    ''' 60000 gives "-10000".
    ''' </summary>
    Sub BringNamesFromFiles(ByVal MyFile As String)
        Dim MvStp As Integer
        Dim DeStp As Integer
        Dim NumberPrefix As String
        Dim DotLc As Integer
        Dim FileNum As String
        DotLc = InStr(MyFile, ".")
        FileNum = Mid(MyFile, 4, DotLc - 4)
        FileNum = Str(50000 - Val(FileNum))
        FileNum = Space(6 - Len(FileNum)) & FileNum
        NumberPrefix = ""
        ' Blanks are doubled and a minus sign gets a blank before it. The handlers read all but the
        ' last 66 characters back with Val, which skips blanks, and subtract from 50000 again to
        ' rebuild the file name.
        For DeStp = 1 To 6
            If Mid(FileNum, DeStp, 1) = " " Then
                NumberPrefix = NumberPrefix & "  "
            ElseIf Mid(FileNum, DeStp, 1) = "-" Then
                NumberPrefix = NumberPrefix & " -"
            Else
                NumberPrefix = NumberPrefix & Mid(FileNum, DeStp, 1)
            End If
        Next
        FreeFl = FreeFile()
        ' Random mode with record length 1 makes each record number a byte position counted from
        ' 1. Records 3 to 6 are the four bytes that a standard BMP header uses for the file size.
        FileOpen(FreeFl, PathName & "\" & MyFile, OpenMode.Random, OpenAccess.Default, OpenShare.Default, 1)
        Dim FirstPart As String
        ' OneChar starts as one blank so each fixed-length FileGet reads exactly one character.
        Dim OneChar As String = " "
        Dim FirstLine As Integer
        Dim SizeChars As String = ""
        For DeStp = 3 To 6
            FileGet(FreeFl, OneChar, DeStp, True)
            SizeChars = SizeChars & OneChar
        Next
        FirstLine = CvI(SizeChars)
        ' Reading starts at the record after that size, so it takes characters placed after the
        ' bitmap data. Of the 165 characters read, those from 86 to 151 become the entry text.
        MvStp = FirstLine
        FirstPart = Space(165)
        For DeStp = 1 To 165
            MvStp = MvStp + 1
            FileGet(FreeFl, OneChar, MvStp, True)

            Mid(FirstPart, DeStp, 1) = OneChar
        Next
        FileClose(FreeFl)
        ListBox1.Items.Add(NumberPrefix & Mid(FirstPart, 86, 66))
    End Sub
    ''' <summary>
    ''' Scans PathName for group*.bmp and sets LastScan, FirstScan and NoOffFiles. Only the don
    ''' group clears and refills ListBox1 and updates the captions. Starting FirstScan at 1000000
    ''' and LastScan at -1000000 lets the first valid number replace both.
    ''' </summary>
    Sub BringList(ByVal GroupOfFile As String)
        PathName = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "PathName", Nothing)
        If GroupOfFile = "don" Then
            ListBox1.Items.Clear()
            ListBox1.Visible = True
        End If
        LastScan = -1000000
        FirstScan = 1000000
        NoOffFiles = 0
        ' DoEvents lets the form repaint and handle input while the folder is scanned.
        System.Windows.Forms.Application.DoEvents()
        Dim FileName As String
        ' Dir$ with a pattern starts a listing and Dir$() returns each further match, which is why
        ' the first name is handled before the loop.
        FileName = Dir$(PathName & "\" & GroupOfFile & "*.bmp")
        If FileName = "" Then
            FirstScan = 0
        Else
            Dim DotLoc As Integer
            DotLoc = InStr(FileName, ".")
            ' The prefix must equal the group, the dot must be at position 5 or later so at least
            ' one number character exists, and the extension must start with bmp. Names failing
            ' any test are neither listed nor counted.
            If Mid(FileName, 1, 3) <> GroupOfFile _
            Or DotLoc < 5 _
            Or Mid(FileName, DotLoc + 1, 3) <> "bmp" Then
            Else
                If GroupOfFile = "don" Then
                    BringNamesFromFiles(FileName)
                End If
                If Val(Mid(FileName, 4, DotLoc - 4)) > LastScan Then LastScan = Val(Mid(FileName, 4, DotLoc - 4))
                If Val(Mid(FileName, 4, DotLoc - 4)) < FirstScan Then FirstScan = Val(Mid(FileName, 4, DotLoc - 4))
                NoOffFiles = NoOffFiles + 1
            End If
            System.Windows.Forms.Application.DoEvents()
            FileName = Dir$()
            Do While FileName <> ""
                DotLoc = InStr(FileName, ".")
                If Mid(FileName, 1, 3) <> GroupOfFile _
                Or DotLoc < 5 _
                Or Mid(FileName, DotLoc + 1, 3) <> "bmp" Then
                Else
                    If GroupOfFile = "don" Then
                        BringNamesFromFiles(FileName)
                    End If
                    If Val(Mid(FileName, 4, DotLoc - 4)) > LastScan Then LastScan = Val(Mid(FileName, 4, DotLoc - 4))
                    If Val(Mid(FileName, 4, DotLoc - 4)) < FirstScan Then FirstScan = Val(Mid(FileName, 4, DotLoc - 4))
                    NoOffFiles = NoOffFiles + 1
                End If
                System.Windows.Forms.Application.DoEvents()
                FileName = Dir$()
            Loop
        End If
        If GroupOfFile = "don" Then
            Form1.Button15.Text = "(" & Mid(Str$(NoOffFiles), 2) & ") " & "תוכניות שבוצעו"
            Label1.Text = "(" & Mid(Str$(NoOffFiles), 2) & ") " & "תוכניות שבוצעו"
        End If
    End Sub

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Bmp As String
        Dim Bmp1 As Integer
        Dim Bmp2 As Integer
        Bmp = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "TmpIn", Nothing)
        ' TmpIn is in hundredths: 12345 becomes 123.45 by splitting the Str$ digits before the
        ' last two. Values of 99 or less leave the label blank.
        TmpIncome = Val(Bmp)
        If TmpIncome > 99 Then
            Bmp = Mid$(Str$(TmpIncome), 2, Len(Str$(TmpIncome)) - 3) & "." & Mid$(Str$(TmpIncome), Len(Str$(TmpIncome)) - 1, 2)
        Else
            Bmp = ""
        End If
        Label11.Text = Bmp
        ToolTip1.Active = False
        Tmr4.Stop()
        Button8.Visible = False
        Button7.Visible = False
        Label9.Visible = False
        TextBox1.Visible = False
        BringList("don")
        ' A missing registry value reads as 0, so it and anything outside 1 to 100 show as 10.
        SvdLimit = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "SvdLimit", Nothing)
        If SvdLimit < 1 Or SvdLimit > 100 Then SvdLimit = 10
        Button6.Text = Mid(Str$(SvdLimit), 2) & " " & "-הגבל ל"
        Bmp1 = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "NoOffDonFiles", Nothing)
        Label7.Text = Str$(Bmp1)
        Bmp2 = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "NoOffScnFiles", Nothing)
        Label5.Text = Str$(Bmp2)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If ListBox1.SelectedIndex < 0 Then
            If NoOfBlink <> 1 And NoOfBlink <> 2 Then
                ItemToBlink = "F4B3"
                NoOfBlink = 1
                Tmr3.Interval = 100
                Tmr3.Start()
            End If
            Return
        End If
        Dim Ovd As String
        Dim Ofile As String
        Ovd = ListNumberText(ListBox1.Items(ListBox1.SelectedIndex))
        Dim NvdVal As Integer = 50000 - Val(Ovd)
        If NvdVal < 0 Then
            Ofile = "don" & Str(NvdVal) & ".bmp"
        Else
            Ofile = "don" & Mid$(Str$(NvdVal), 2) & ".bmp"
        End If
        Try
            ' A failed delete is ignored; the rescan shows whatever files remain.
            Kill(PathName & "\" & Ofile)
        Catch
        End Try
        BringList("don")
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            ' Deletes every don bitmap in one wildcard call. An error is swallowed, and the list
            ' is rebuilt before the form closes.
            Kill(PathName & "\don*.bmp")
        Catch
        End Try
        BringList("don")
        Close()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Button6.Enabled = False
        ' Button7's visibility tells whether the limit editor is open. Opening it reloads the
        ' saved value, so edits not saved with Button8 are dropped.
        If Button7.Visible Then
            Button8.Visible = False
            Button7.Visible = False
            Label9.Visible = False
            TextBox1.Visible = False
            Button6.Enabled = True
        Else
            SvdLimit = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "SvdLimit", Nothing)
            OldSvdLimit = Str$(SvdLimit)
            TextBox1.Text = Str$(SvdLimit)
            Button8.Visible = True
            Button7.Visible = True
            Label9.Visible = True
            TextBox1.Visible = True
            Button6.Enabled = True
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim Bmp As String
        Bmp = TextBox1.Text
        If Bmp = "" Then Bmp = OldSvdLimit
        ' Val skips the blank that Str$ leaves in front and stops at the first non-digit. The
        ' result is held to 5 through 50, e.g. "3" or "abc" gives 5 and "75" gives 50.
        SvdLimit = Val(Bmp)
        If SvdLimit < 5 Then SvdLimit = 5
        If SvdLimit > 50 Then SvdLimit = 50
        Bmp = Str$(SvdLimit)
        Button6.Text = Mid(Str$(SvdLimit), 2) & " " & "-הגבל ל"
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "SvdLimit", SvdLimit)
        Button8.Visible = False
        Button7.Visible = False
        Label9.Visible = False
        TextBox1.Visible = False
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Closes the editor without saving.
        Button8.Visible = False
        Button7.Visible = False
        Label9.Visible = False
        TextBox1.Visible = False
    End Sub

    Private Sub Button2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        ' With Explains 0 no help is shown. ToolTip1 is turned off in Form4_Load, so its text
        ' appears in Label8 near the button instead. The offset differs per button: below most of
        ' them, above Button9 and Button6.
        If Explains = 0 Then Exit Sub
        Label8.Text = ToolTip1.GetToolTip(Button2)
        Label8.Location = New Point(Button2.Location.X - 52, Button2.Location.Y + 45)
        Label8.Show()
    End Sub

    Private Sub Button2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Label8.Hide()
    End Sub

    Private Sub Button9_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.MouseEnter
        If Explains = 0 Then Exit Sub
        Label8.Text = ToolTip1.GetToolTip(Button9)
        Label8.Location = New Point(Button9.Location.X - 52, Button9.Location.Y - 95)
        Label8.Show()
    End Sub

    Private Sub Button9_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.MouseLeave
        Label8.Hide()
    End Sub

    Private Sub Button5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.MouseEnter
        If Explains = 0 Then Exit Sub
        Label8.Text = ToolTip1.GetToolTip(Button5)
        Label8.Location = New Point(Button5.Location.X - 25, Button5.Location.Y + 45)
        Label8.Show()
    End Sub

    Private Sub Button5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.MouseLeave
        Label8.Hide()
    End Sub

    Private Sub Button3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.MouseEnter
        If Explains = 0 Then Exit Sub
        Label8.Text = ToolTip1.GetToolTip(Button3)
        Label8.Location = New Point(Button3.Location.X - 0, Button3.Location.Y + 45)
        Label8.Show()
    End Sub

    Private Sub Button3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.MouseLeave
        Label8.Hide()
    End Sub

    Private Sub Button4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.MouseEnter
        If Explains = 0 Then Exit Sub
        Label8.Text = ToolTip1.GetToolTip(Button4)
        Label8.Location = New Point(Button4.Location.X - 0, Button4.Location.Y + 45)
        Label8.Show()
    End Sub

    Private Sub Button4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.MouseLeave
        Label8.Hide()
    End Sub

    Private Sub Button6_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.MouseEnter
        If Explains = 0 Then Exit Sub
        Label8.Text = ToolTip1.GetToolTip(Button6)
        Label8.Location = New Point(Button6.Location.X - 0, Button6.Location.Y - 96)
        Label8.Show()
    End Sub

    Private Sub Button6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.MouseLeave
        Label8.Hide()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If ListBox1.SelectedIndex < 0 Then
            If NoOfBlink <> 1 And NoOfBlink <> 2 Then
                ItemToBlink = "F4B9"
                NoOfBlink = 1
                Tmr3.Interval = 100
                Tmr3.Start()
            End If
            Return
        End If

        ' Works like Button2, except the don file is copied rather than moved, so it stays listed,
        ' and Form1.Button15 is not updated.
        Form1.clear()
        If FirstTime <> 0 Then Form1.EndEGU()
        BringList("bmp")
        If FirstScan = 0 Then
            FirstScan = 50001
        Else
            FirstScan = FirstScan - 1
        End If
        Dim NewName = ""
        Dim Ofile As String
        If FirstScan >= 0 Then
            NewName = "bmp" & Mid$(Str$(FirstScan), 2) & ".bmp"
        Else
            NewName = "bmp" & Str(FirstScan) & ".bmp"
        End If
        Dim Ovd As String
        Ovd = ListNumberText(ListBox1.Items(ListBox1.SelectedIndex))
        Dim NvdVal As Integer = 50000 - Val(Ovd)
        If NvdVal < 0 Then
            Ofile = "don" & Str(NvdVal) & ".bmp"
        Else
            Ofile = "don" & Mid$(Str$(NvdVal), 2) & ".bmp"
        End If
        Try
            ' PlansInFlow rises only if the copy succeeds; CopyFile throws instead of overwriting
            ' an existing bmp name.
            My.Computer.FileSystem.CopyFile(PathName & "\" & Ofile, PathName & "\" & NewName)
            PlansInFlow = PlansInFlow + 1
        Catch
        End Try
        ' The form closes before Form1's caption is set and Tmr1 is started, the reverse of
        ' Button2's order.
        Close()
        Form1.Button8.Text = "(" & Mid(Str$(PlansInFlow), 2) & ") " & "תוכניות בזרימה"
        Tmr1.Interval = 100
        Tmr1.Start()
    End Sub
End Class
