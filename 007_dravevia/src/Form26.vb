' Lists the numbered "tot" bitmap files in a folder whose path is read from the registry, and lets
' the user move, copy or delete them. BringList scans the folder and, for the "tot" group, fills
' ListBox1 through BringNamesFromFiles, which reads a text block from each file. The list shows
' each file's number as 50000 minus the number in its name. The button handlers undo that mapping
' to rebuild the file name. They call BringList("bmp") first, so that FirstScan holds the lowest
' "bmp" number before a new "bmp" name is chosen. PathName, FirstScan and NoOffFiles are set by
' BringList and read by the handlers.
Imports System.ComponentModel
Public Class Form26
    ''' <summary>
    ''' Highest and lowest numbers found in file names by the last BringList call. FirstScan is set
    ''' to 0 when no file matches the pattern, and stays at 1000000 when names are found but none
    ''' pass the name checks.
    ''' </summary>
    Private LastScan As Integer
    Private FirstScan As Integer
    ''' <summary>
    ''' NoOffFiles counts the files that passed the checks in the last scan. Button2 reads it before
    ''' its own rescan, so there it still holds the "tot" count.
    ''' </summary>
    Private FreeFl As Integer, NoOffFiles As Integer
    Private PathName As String
    Private FileName As String
    Private Sub Form5_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.Closing
    End Sub
    ''' <summary>
    ''' Moves the selected plan into the "bmp" sequence by renaming it one number below the lowest
    ''' existing "bmp" file. The Tmr3 start path runs instead when nothing is selected.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim Numb1 As Integer, YY As String, ZZ As String
        If ListBox1.SelectedIndex < 0 Then
            ItemToBlink = "F26B2"
            NoOfBlink = 0
            Tmr3.Interval = 200
            Tmr3.Start()
            Exit Sub
        End If
        Form1.clear()
        ' One fewer than the current "tot" count, because the selected file is about to be renamed
        ' away.
        Form1.Button3.Text = "(" & Mid(Str(NoOffFiles - 1), 2) & ") תוכניות לטוטו"
        Me.BringList("bmp")
        ' A result of 0 means no "bmp" file exists, so the first name becomes bmp50001.bmp.
        ' Otherwise the lowest number is reduced by one, e.g. lowest bmp49990 gives bmp49989.
        If FirstScan = 0 Then
            FirstScan = 50001
        Else
            FirstScan = FirstScan - 1
        End If
        ' Str puts a leading space before non-negative numbers, which Mid strips, and a "-" before
        ' negative ones, which is kept. So -3 gives bmp-3.bmp.
        If (FirstScan >= 0) Then
            ZZ = "bmp" & Mid(Str(FirstScan), 2) & ".bmp"
        Else
            ZZ = "bmp" & Str(FirstScan) & ".bmp"
        End If
        ' Reverses the display mapping. A shown value of 49877 gives 50000-49877=123, so the file
        ' is tot123.bmp.
        Numb1 = 50000 - (Val(ListNumberText(ListBox1.Items(ListBox1.SelectedIndex))))
        If (Numb1 < 0) Then
            YY = "tot" & Str(Numb1) & ".bmp"
        Else
            YY = "tot" & Mid(Str(Numb1), 2) & ".bmp"
        End If
        Try
            Rename(PathName & "\" & YY, PathName & "\" & ZZ)
            ' The count only grows when the rename succeeds. A missing source or an existing
            ' target raises an error, and the empty Catch swallows it.
            PlansInFlow = PlansInFlow + 1
        Catch
        End Try
        Form1.Button8.Text = "(" & Mid(Str(PlansInFlow), 2) & ") תוכניות בזרימה"
        Tmr1.Interval = 100
        Tmr1.Start()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Builds a little-endian 32-bit integer from the first four characters. For example, codes
    ''' 16,1,0,0 give 16+256=272.
    ''' </summary>
    Private Function CvI(ByRef dat4 As String) As Integer
        Dim a, b, c, d As Integer
        a = Asc(Mid(dat4, 1, 1))
        b = Asc(Mid(dat4, 2, 1))
        c = Asc(Mid(dat4, 3, 1))
        d = Asc(Mid(dat4, 4, 1))
        CvI = a + (b * 256) + (c * 65536) + (d * 16777216)
    End Function
    ''' <summary>
    ''' Reads one "tot" file and adds a list line to ListBox1. The line is a padded display number
    ''' followed by 66 characters of text taken from inside the file.
    ''' </summary>
    Public Sub BringNamesFromFiles(ByVal MyFile As String)
        Dim OneChar As String, FirstPart As String, NumberPrefix As String, FileNum As String
        Dim FirstLine As Integer, OPlace As Integer, I As Integer
        I = InStr(MyFile, ".")
        ' The digits sit between the three-letter prefix and the dot. For tot123.bmp, I=7 and
        ' FileNum="123". Str(50000-123) gives " 49877", which is already six characters, so no
        ' padding is added.
        FileNum = Mid(MyFile, 4, I - 4)
        FileNum = Str(50000 - Val(FileNum))
        FileNum = Space(6 - Len(FileNum)) & FileNum
        NumberPrefix = ""
        ' Each padding space is doubled and a minus sign gets a space before it. The reading code
        ' takes all but the last 66 characters with Val.
        For I = 1 To 6
            If Mid(FileNum, I, 1) = " " Then
                NumberPrefix = NumberPrefix & "  "
            ElseIf Mid(FileNum, I, 1) = "-" Then
                NumberPrefix = NumberPrefix & " -"
            Else
                NumberPrefix = NumberPrefix & Mid(FileNum, I, 1)
            End If
        Next I
        FreeFl = FreeFile()
        ' The file is opened in Random mode with a record length of 1, so each FileGet record
        ' number is a one-based byte position.
        FileOpen(FreeFl, PathName & "\" & MyFile, OpenMode.Random, , , 1)
        OneChar = " "
        FirstPart = ""
        ' Bytes 3 to 6 hold the offset of the 165-byte block. The list shows characters 86 to 151
        ' of that block.
        For I = 3 To 6
            FileGet(FreeFl, OneChar, I, True)
            FirstPart += OneChar
        Next I
        FirstLine = CvI(FirstPart)
        OPlace = FirstLine
        FirstPart = Space(165)
        For I = 1 To 165
            ' Incrementing before each read fetches records FirstLine+1 to FirstLine+165. This
            ' treats the stored offset as zero-based.
            OPlace = OPlace + 1
            FileGet(FreeFl, OneChar, OPlace, True)
            Mid(FirstPart, I, 1) = (OneChar)
        Next I
        FileClose(FreeFl)
        Me.ListBox1.Items.Add(NumberPrefix & Mid(FirstPart, 86, 66))
    End Sub
    ''' <summary>
    ''' Scans PathName for files named like group + number + ".bmp" and records LastScan, FirstScan
    ''' and NoOffFiles. Only the "tot" group clears and refills the list and updates the labels. Any
    ''' other group just refreshes the number range.
    ''' </summary>
    Public Sub BringList(ByVal GroupOfFile As String)
        Dim imgName As String, I As Integer
        PathName = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "PathName", Nothing)
        If GroupOfFile = "tot" Then
            Me.ListBox1.Items.Clear()
            Me.ListBox1.Visible = True
        End If
        LastScan = -1000000
        FirstScan = 1000000
        NoOffFiles = 0
        ' DoEvents lets the form repaint during a long folder scan.
        Application.DoEvents()
        imgName = Dir(PathName & "\" & GroupOfFile & "*.bmp")
        If imgName = "" Then
            FirstScan = 0
        Else
            I = InStr(imgName, ".")
            ' Rejects names that do not start with the group, have fewer than one character
            ' between the prefix and the dot (I<5), or lack a "bmp" extension. The empty Then
            ' branch skips these names.
            If Mid(imgName, 1, 3) <> GroupOfFile Or I < 5 Or Mid(imgName, I + 1, 3) <> "bmp" Then
            Else
                If GroupOfFile = "tot" Then
                    Me.BringNamesFromFiles(imgName)
                End If
                If Val(Mid(imgName, 4, I - 4)) > LastScan Then
                    LastScan = Val(Mid(imgName, 4, I - 4))
                End If
                If Val(Mid(imgName, 4, I - 4)) < FirstScan Then
                    FirstScan = Val(Mid(imgName, 4, I - 4))
                End If
                NoOffFiles = NoOffFiles + 1
            End If
            Application.DoEvents()
            imgName = Dir()
            ' This loop repeats the same checks as the first match, for each remaining name Dir
            ' returns.
            Do While imgName <> ""
                I = InStr(imgName, ".")
                If Mid(imgName, 1, 3) <> GroupOfFile Or I < 5 Or Mid(imgName, I + 1, 3) <> "bmp" Then
                Else
                    If GroupOfFile = "tot" Then
                        Me.BringNamesFromFiles(imgName)
                    End If
                    If Val(Mid(imgName, 4, I - 4)) > LastScan Then
                        LastScan = Val(Mid(imgName, 4, I - 4))
                    End If
                    If Val(Mid(imgName, 4, I - 4)) < FirstScan Then
                        FirstScan = Val(Mid(imgName, 4, I - 4))
                    End If
                    NoOffFiles = NoOffFiles + 1
                End If
                Application.DoEvents()
                imgName = Dir()
            Loop
        End If
        If GroupOfFile <> "tot" Then
            Exit Sub
        End If
        Form1.Button3.Text = "(" & Mid(Str(NoOffFiles), 2) & ") תוכניות לטוטו"
        Me.Label1.Text = "(" & Mid(Str(NoOffFiles), 2) & ") תוכניות המיועדות לשליחה דרך אתר הטוטו"
    End Sub
    ''' <summary>
    ''' ToolTip1 is turned off on load, so its texts are shown only through Label4 in the MouseEnter
    ''' handlers.
    ''' </summary>
    Private Sub Form26_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BringList("tot")
        Me.ToolTip1.Active = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Deletes the selected file, found by the same reverse mapping as Button2, and then rescans so
    ''' the list and counts match the folder.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim Numb1 As Integer, YY As String
        If ListBox1.SelectedIndex < 0 Then
            ItemToBlink = "F26B3"
            NoOfBlink = 0
            Tmr3.Interval = 200
            Tmr3.Start()
            Exit Sub
        End If
        Numb1 = 50000 - (Val(ListNumberText(ListBox1.Items(ListBox1.SelectedIndex))))
        If (Numb1 < 0) Then
            YY = "tot" & Str(Numb1) & ".bmp"
        Else
            YY = "tot" & Mid(Str(Numb1), 2) & ".bmp"
        End If
        Try
            Kill(PathName & "\" & YY)
        Catch
        End Try
        Me.BringList("tot")
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            ' Kill with a wildcard removes every tot*.bmp at once. An error, such as finding no
            ' match, is ignored.
            Kill(PathName & "\tot*.bmp")
        Catch
        End Try
        Me.BringList("tot")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Works like Button2 but copies instead of renaming, so the "tot" file stays in place.
    ''' CopyFile fails if the target already exists, and that error is swallowed.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim Numb1 As Integer, YY As String, ZZ As String
        If ListBox1.SelectedIndex < 0 Then
            ItemToBlink = "F26B5"
            NoOfBlink = 0
            Tmr3.Interval = 200
            Tmr3.Start()
            Exit Sub
        End If
        Form1.clear()
        Me.BringList("bmp")
        If FirstScan = 0 Then
            FirstScan = 50001
        Else
            FirstScan = FirstScan - 1
        End If
        If (FirstScan >= 0) Then
            ZZ = "bmp" & Mid(Str(FirstScan), 2) & ".bmp"
        Else
            ZZ = "bmp" & Str(FirstScan) & ".bmp"
        End If
        Numb1 = 50000 - (Val(ListNumberText(ListBox1.Items(ListBox1.SelectedIndex))))
        If (Numb1 < 0) Then
            YY = "tot" & Str(Numb1) & ".bmp"
        Else
            YY = "tot" & Mid(Str(Numb1), 2) & ".bmp"
        End If
        Try
            My.Computer.FileSystem.CopyFile(PathName & "\" & YY, PathName & "\" & ZZ)
        Catch
        End Try
        Me.Close()
        ' Here PlansInFlow grows even when the copy raised an error.
        PlansInFlow = PlansInFlow + 1
        Form1.Button8.Text = "(" & Mid(Str(PlansInFlow), 2) & ") תוכניות בזרימה"
        Tmr1.Interval = 100
        Tmr1.Start()
    End Sub

    ''' <summary>
    ''' Explains=0 turns these help labels off. The offsets place Label4 below or above each button.
    ''' </summary>
    Private Sub Button2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        If Explains = 0 Then Exit Sub
        Label4.Text = ToolTip1.GetToolTip(Button2)
        Label4.Location = New Point(Button2.Location.X - 52, Button2.Location.Y + 45)
        Label4.Show()
    End Sub

    Private Sub Button2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Label4.Hide()
    End Sub

    Private Sub Button5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseEnter
        If Explains = 0 Then Exit Sub
        Label4.Text = ToolTip1.GetToolTip(Button5)
        Label4.Location = New Point(Button5.Location.X - 52, Button5.Location.Y - 95)
        Label4.Show()
    End Sub

    Private Sub Button5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseLeave
        Label4.Hide()
    End Sub

    Private Sub Button3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseEnter
        If Explains = 0 Then Exit Sub
        Label4.Text = ToolTip1.GetToolTip(Button3)
        Label4.Location = New Point(Button3.Location.X - 1, Button3.Location.Y + 45)
        Label4.Show()
    End Sub

    Private Sub Button3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseLeave
        Label4.Hide()
    End Sub

    Private Sub Button4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseEnter
        If Explains = 0 Then Exit Sub
        Label4.Text = ToolTip1.GetToolTip(Button4)
        Label4.Location = New Point(Button4.Location.X - 1, Button4.Location.Y + 45)
        Label4.Show()
    End Sub

    Private Sub Button4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseLeave
        Label4.Hide()
    End Sub
End Class
