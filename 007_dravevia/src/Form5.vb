' Lists saved files named svd<number>.bmp from a folder read from the registry, and lets the user
' move, copy or delete them. BringList scans the folder by name prefix. For svd files it calls
' BringNamesFromFiles, which reads a text field stored after the bitmap data and adds it to
' ListBox1 under a display number equal to 50000 minus the file number. The move and copy buttons
' first rescan with the "bmp" prefix to find the lowest bmp number, then write the selected svd
' file to the next lower number. The scan fields and PathName are shared, so each action must run
' after the BringList call that sets them.
Imports System.Environment
Public Class Form5
    ''' <summary>
    ''' LastScan and FirstScan hold the highest and lowest numeric part of the file names found by
    ''' the latest BringList call; FirstScan is 0 when no file matched the pattern at all.
    ''' </summary>
    Dim LastScan As Integer
    Dim FirstScan As Integer
    ''' <summary>
    ''' FreeFl is the file number under which BringNamesFromFiles opens each file.
    ''' </summary>
    Dim FreeFl As Integer
    ''' <summary>
    ''' NoOffFiles counts the files that passed BringList's name check in the latest scan, for
    ''' whichever prefix was scanned.
    ''' </summary>
    Dim NoOffFiles As Integer
    ''' <summary>
    ''' PathName is read from the registry on each BringList call; every other method builds its
    ''' file paths from it.
    ''' </summary>
    Dim PathName As String
    Dim FileName As String
 
    ''' <summary>
    ''' Restarts Tmr4, which Form5_Load stopped, so it is paused for as long as this form is open.
    ''' </summary>
    Private Sub Form5_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Tmr4.Start()
 

    End Sub
 
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim oldBmpName As String
        Dim NewBmpName As String
        Dim DstNo As Integer
        ' With no selection, the button is made to blink through Tmr3 instead; the NoOfBlink check
        ' keeps a second click from restarting a blink already running.
        If ListBox1.SelectedIndex < 0 Then
            If NoOfBlink <> 1 And NoOfBlink <> 2 Then
                ItemToBlink = "F5B2"
                NoOfBlink = 1
                Tmr3.Interval = 100
                Tmr3.Start()
            End If

        Else
            Form1.clear()
            If FirstTime <> 0 Then
                Form1.EndEGU()
            End If
            ' Set before BringList("bmp") below, which resets NoOffFiles; here it still holds the
            ' svd count, so the caption shows one fewer saved file once the move succeeds.
            Form1.Button17.Text = "(" & Mid(Str(NoOffFiles - 1), 2) & ") תוכניות שמורות"
            ' Rescans with the bmp prefix so that FirstScan holds the lowest existing bmp number.
            BringList("bmp")
            ' New names go one below the lowest bmp number: with no bmp files, 0 becomes 50001 and
            ' the name is bmp50001.bmp; with bmp49990.bmp lowest, the name becomes bmp49989.bmp.
            If FirstScan = 0 Then
                FirstScan = 50001
            Else
                FirstScan = FirstScan - 1
            End If
            ' Str puts a leading space before non-negative numbers, which Mid(...,2) strips; a
            ' negative number has no leading space and keeps its minus sign, giving for example
            ' bmp-3.bmp.
            If FirstScan >= 0 Then
                NewBmpName = "bmp" & Mid(Str(FirstScan), 2) & ".bmp"
            Else
                NewBmpName = "bmp" & Str(FirstScan) & ".bmp"
            End If
            ' Reverses the 50000-minus mapping used when the entry was listed: a displayed 10
            ' gives DstNo 49990 and the file svd49990.bmp.
            DstNo = 50000 - Val(ListNumberText(ListBox1.Items(ListBox1.SelectedIndex)))
            If DstNo < 0 Then
                oldBmpName = "svd" & Str(DstNo) & ".bmp"
            Else
                oldBmpName = "svd" & Mid(Str(DstNo), 2) & ".bmp"
            End If
            Try
                ' Renaming moves the file out of the svd list; on failure the caption is reset to
                ' the count still shown in the list.
                Rename(PathName & "\" & oldBmpName, PathName & "\" & NewBmpName)
                PlansInFlow += 1
            Catch
                Form1.Button17.Text = "(" & Mid(Str(ListBox1.Items.Count), 2) & ") תוכניות שמורות"
            End Try
            ' Form1's flow caption is updated whether or not the rename worked; PlansInFlow only
            ' grew if it did.
            Form1.Button8.Text = "(" & Mid(Str(PlansInFlow), 2) & ") תוכניות בזרימה"
            Tmr1.Interval = 100
            Tmr1.Start()
            Me.Close()
        End If

    End Sub
    ''' <summary>
    ''' Combines the character codes of the first four characters as a little-endian 32-bit value:
    ''' codes 54, 16, 14, 0 give 54 + 16*256 + 14*65536 = 921654.
    ''' </summary>
    Private Function CvI(ByRef dat4 As String) As Integer

        Dim a As Integer
        Dim b As Integer
        Dim C As Integer
        Dim d As Integer

        a = Asc((Mid(dat4, 1, 1)))
        b = Asc((Mid(dat4, 2, 1)))
        C = Asc((Mid(dat4, 3, 1)))
        d = Asc((Mid(dat4, 4, 1)))

        CvI = a + b * 256 + C * 65536 + d * 16777216

    End Function

    ''' <summary>
    ''' Expects a name that already passed BringList's check, so the dot is at position 5 or later.
    ''' </summary>
    Public Sub BringNamesFromFiles(ByVal MyFile As String)
        Dim FirstLine As Integer
        Dim OneChar As String
        Dim SizeChars As String
        Dim Ptr As Integer
        Dim NumberPrefix As String
        Dim Ips As Integer
        Dim FirstPart As String
        Dim PadSpaces As String
        Dim P1 As Integer
        Dim p2 As Integer
        Dim FileNum As String
        P1 = InStr(MyFile, ".", CompareMethod.Binary)

        ' Takes the digits between "svd" and the dot; for svd49990.bmp FileNum becomes " 10", then
        ' is padded on the left to 6 characters.
        FileNum = Mid(MyFile, 4, P1 - 4)
        FileNum = Str(50000 - Val(FileNum))
        PadSpaces = Space(6 - Len(FileNum))
        FileNum = PadSpaces & FileNum
         
        ' Builds the prefix shown before the text: each space becomes two spaces, a minus sign
        ' becomes a space and a minus, and digits are kept, so "    10" becomes eight spaces
        ' followed by 10.
        NumberPrefix = ""
        p2 = 1
        While p2 <= 6
            If Mid(FileNum, p2, 1) = " " Then
                NumberPrefix += "  "
            Else
                If Mid(FileNum, p2, 1) = "-" Then
                    NumberPrefix = NumberPrefix + " -"
                Else
                    NumberPrefix += Mid(FileNum, p2, 1)
                End If
            End If
            p2 += 1
        End While

        FreeFl = FreeFile()
        ' Random mode with record length 1, so each record number given to FileGet is a 1-based
        ' byte position.
        FileOpen(FreeFl, PathName & "\" & MyFile, OpenMode.Random, , , 1)

        OneChar = " "
        SizeChars = ""
        ' Bytes 3 to 6 of a BMP header hold the file size, little-endian, so FirstLine is where
        ' the bitmap data ends.
        Ips = 3
        While Ips <= 6
            FileGet(FreeFl, OneChar, Ips, True)
            SizeChars = SizeChars & OneChar
            Ips += 1
        End While

        FirstLine = CvI(SizeChars)
        Ptr = FirstLine

        FirstPart = Space(165)
        Ips = 1

        ' Reads the 165 bytes at positions FirstLine+1 to FirstLine+165 into FirstPart, one
        ' character at a time.
        While Ips <= 165
            Ptr = Ptr + 1
            FileGet(FreeFl, OneChar, Ptr, True)
            Mid$(FirstPart, Ips, 1) = OneChar
            Ips = Ips + 1
        End While

        FileClose(FreeFl)
        ' Only characters 86 to 151 of that trailer are shown, after the number prefix.
        ListBox1.Items.Add(NumberPrefix & Mid(FirstPart, 86, 66))

    End Sub
    ''' <summary>
    ''' Scans PathName for files named GroupOfFile plus digits plus .bmp, recording the lowest and
    ''' highest number and the count; only for "svd" does it rebuild ListBox1 and the saved-count
    ''' captions.
    ''' </summary>
    Public Sub BringList(ByVal GroupOfFile As String)
        Dim NameOfFile As String
        Dim p As Integer
        PathName = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "PathName", Nothing)
        If GroupOfFile = "svd" Then
            ListBox1.Items.Clear()
            ListBox1.Visible = True
        End If
        ' Extreme starting values let the first matching file set both bounds; if files exist but
        ' none passes the check, the bounds keep these values.
        LastScan = -1000000
        FirstScan = 1000000
        NoOffFiles = 0

        ' DoEvents between Dir calls keeps the form responsive during a long scan.
        Application.DoEvents()
        NameOfFile = Dir(PathName & "\" & GroupOfFile & "*.bmp")
        ' An empty match sets FirstScan to 0, which the move and copy buttons treat as having no
        ' bmp files.
        If NameOfFile = "" Then
            FirstScan = 0
        Else
            p = InStr(NameOfFile, ".", CompareMethod.Binary)
            ' Skips names whose first three characters differ from the prefix, that have no
            ' characters between the prefix and the dot, or whose extension does not start with
            ' bmp.
            If Mid(NameOfFile, 1, 3) <> GroupOfFile Or _
               p < 5 Or Mid(NameOfFile, p + 1, 3) <> "bmp" Then
            Else
                If GroupOfFile = "svd" Then
                    BringNamesFromFiles(NameOfFile)
                End If
                ' Val reads the digits between the prefix and the dot, so bmp49989.bmp yields
                ' 49989.
                If Val(Mid(NameOfFile, 4, p - 4)) > LastScan Then
                    LastScan = Val(Mid(NameOfFile, 4, p - 4))
                End If
                If Val(Mid(NameOfFile, 4, p - 4)) < FirstScan Then
                    FirstScan = Val(Mid(NameOfFile, 4, p - 4))
                End If
                NoOffFiles += 1
            End If
            Application.DoEvents()
            NameOfFile = Dir()
            ' Applies the same check and bookkeeping as for the first name to each further match
            ' from Dir.
            While NameOfFile <> ""
                p = InStr(NameOfFile, ".", CompareMethod.Binary)
                If Mid(NameOfFile, 1, 3) <> GroupOfFile Or _
                    p < 5 Or Mid(NameOfFile, p + 1, 3) <> "bmp" Then
                Else
                    If GroupOfFile = "svd" Then
                        BringNamesFromFiles(NameOfFile)
                    End If
                    If Val(Mid(NameOfFile, 4, p - 4)) > LastScan Then
                        LastScan = Val(Mid(NameOfFile, 4, p - 4))
                    End If
                    If Val(Mid(NameOfFile, 4, p - 4)) < FirstScan Then
                        FirstScan = Val(Mid(NameOfFile, 4, p - 4))
                    End If
                    NoOffFiles += 1
                End If
                Application.DoEvents()
                NameOfFile = Dir()
            End While
        End If
        If GroupOfFile = "svd" Then
            Form1.Button17.Text = "(" & Mid(Str(NoOffFiles), 2) & ") תוכניות שמורות"
            Label1.Text = "(" & Mid(Str(NoOffFiles), 2) & ") תוכניות שמורות"
        End If

    End Sub

    ''' <summary>
    ''' Loading pauses Tmr4 and fills the list; the hover labels below take the place of ToolTip1,
    ''' which is switched off here.
    ''' </summary>
    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Tmr4.Stop()
        BringList("svd")
        ToolTip1.Active = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim oldBmpName As String
        Dim DstNo As Integer

        If ListBox1.SelectedIndex < 0 Then
            If NoOfBlink <> 1 And NoOfBlink <> 2 Then
                ItemToBlink = "F5B3"
                NoOfBlink = 1
                Tmr3.Interval = 100
                Tmr3.Start()
            End If

        Else
            ' Uses the same number mapping as Button2_Click; a failed delete is ignored, and the
            ' list is rebuilt either way.
            DstNo = 50000 - Val(ListNumberText(ListBox1.Items(ListBox1.SelectedIndex)))
            If DstNo < 0 Then
                oldBmpName = "svd" & Str(DstNo) & ".bmp"
            Else
                oldBmpName = "svd" & Mid(Str(DstNo), 2) & ".bmp"
            End If
            Try
                Kill(PathName & "\" & oldBmpName)
            Catch
            End Try
            BringList("svd")
        End If

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            ' Deletes every svd file in the folder at once; errors are ignored.
            Kill(PathName & "\svd*.bmp")
        Catch
        End Try
        BringList("svd")
        Me.Close()

    End Sub

    ''' <summary>
    ''' Copies rather than moves the selected file to the next lower bmp number, using the same
    ''' naming steps as Button2_Click, so the entry stays in the saved list and Button17 is left
    ''' unchanged.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim oldBmpName As String
        Dim NewBmpName As String
        Dim DstNo As Integer
        If ListBox1.SelectedIndex < 0 Then
            If NoOfBlink <> 1 And NoOfBlink <> 2 Then
                ItemToBlink = "F5B5"
                NoOfBlink = 1
                Tmr3.Interval = 100
                Tmr3.Start()
            End If
           
        Else
            Form1.clear()
            If FirstTime <> 0 Then
                Form1.EndEGU()
            End If
            BringList("bmp")
            If FirstScan = 0 Then
                FirstScan = 50001
            Else
                FirstScan = FirstScan - 1
            End If
            If FirstScan >= 0 Then
                NewBmpName = "bmp" & Mid(Str(FirstScan), 2) & ".bmp"
            Else
                NewBmpName = "bmp" & Str(FirstScan) & ".bmp"
            End If

            DstNo = 50000 - Val(ListNumberText(ListBox1.Items(ListBox1.SelectedIndex)))
            If DstNo < 0 Then
                oldBmpName = "svd" & Str(DstNo) & ".bmp"
            Else
                oldBmpName = "svd" & Mid(Str(DstNo), 2) & ".bmp"
            End If
            Try
                My.Computer.FileSystem.CopyFile(PathName & "\" & oldBmpName, PathName & "\" & NewBmpName)
                PlansInFlow += 1
             
            Catch
            End Try
            ' The form closes before Form1's flow caption is updated and Tmr1 is started; a failed
            ' copy leaves PlansInFlow unchanged.
            Me.Close()
            Form1.Button8.Text = "(" & Mid(Str(PlansInFlow), 2) & ") תוכניות בזרימה"
            Tmr1.Interval = 100
            Tmr1.Start()
           
        End If
    End Sub

    Private Sub Button2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter

        ' When Explains is 0, hovering shows nothing.
        If Explains = 0 Then
            Exit Sub
        End If

        ' Label4 shows the button's ToolTip1 text 45 pixels below the button's top edge and 52
        ' pixels to its left.
        Label4.Text = ToolTip1.GetToolTip(Button2)
        Label4.Location = New Point(Button2.Location.X - 52, Button2.Location.Y + 45)
        Label4.Show()

    End Sub

    Private Sub Button2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        ' Each MouseLeave hides the shared Label4.
        Label4.Hide()
    End Sub

    Private Sub Button5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseEnter
        If Explains = 0 Then
            Exit Sub
        End If

        Label4.Text = ToolTip1.GetToolTip(Button5)
        ' For Button5 the label is placed 95 pixels above the button instead of below it.
        Label4.Location = New Point(Button5.Location.X - 52, Button5.Location.Y - 95)
        Label4.Show()

    End Sub

    Private Sub Button5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseLeave
        Label4.Hide()
    End Sub

    Private Sub Button3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseEnter
        If Explains = 0 Then
            Exit Sub
        End If

        Label4.Text = ToolTip1.GetToolTip(Button3)
        ' Button3 and Button4 place the label 1 pixel to the left of the button instead of 52.
        Label4.Location = New Point(Button3.Location.X - 1, Button3.Location.Y + 45)
        Label4.Show()

    End Sub

    Private Sub Button3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseLeave
        Label4.Hide()
    End Sub

    Private Sub Button4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseEnter
        If Explains = 0 Then
            Exit Sub
        End If

        Label4.Text = ToolTip1.GetToolTip(Button4)
        Label4.Location = New Point(Button4.Location.X - 1, Button4.Location.Y + 45)
        Label4.Show()

    End Sub

    Private Sub Button4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseLeave
        Label4.Hide()
    End Sub
End Class
