' Scans a folder named in the registry for numbered bmp files and reads a header-located block
' from one file. The form's buttons close related forms, exercise the checkbox controls and run a
' timed refresh. BringList sets the shared PathName, the FirstScan/LastScan range and the file
' count. BringNamesFromFiles needs PathName set first and uses CvI to turn four read bytes into a
' file position. Button2 holds Busy at -1 for the length of its refresh and wait.
Partial Public Class Form58
    Inherits System.Windows.Forms.Form

    Dim LastScan As Integer
    Dim NoOffFiles As Integer

    Public Sub BringList()

        ' PathName and FirstScan are not declared here, so they are shared with the rest of the
        ' class, and later file paths are built from PathName.
        PathName = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "PathName", Nothing)

        ' Extreme seeds let the first matching file set both bounds.
        LastScan = -1000000
        FirstScan = 1000000
        NoOffFiles = 0
        Application.DoEvents()

        Dim a1 As String
        Dim a2 As Integer
        a1 = Dir(PathName + "\bmp*.bmp")
        ' With no match, FirstScan becomes 0 while LastScan keeps its seed and the count stays
        ' zero.
        If a1 = "" Then FirstScan = 0 : Exit Sub

        a2 = InStr(a1, ".")

        ' Accepts names that start with "bmp", have at least one character before the first dot
        ' and an extension starting "bmp"; "bmp50012.bmp" gives a2 = 9 and number 50012.
        If Not (Mid(a1, 1, 3) <> "bmp" Or a2 < 5 Or Mid(a1, a2 + 1, 3) <> "bmp") Then
            If Val(Mid(a1, 4, a2 - 4)) > LastScan Then LastScan = Val(Mid(a1, 4, a2 - 4))
            If Val(Mid(a1, 4, a2 - 4)) < FirstScan Then FirstScan = Val(Mid(a1, 4, a2 - 4))
            NoOffFiles = NoOffFiles + 1
        End If

        Application.DoEvents()

        ' Dir() without arguments continues the earlier pattern search, so the first match has to
        ' be handled above before this loop.
        a1 = Dir()
        Do Until a1 = ""
            a2 = InStr(a1, ".")
            If Not (Mid(a1, 1, 3) <> "bmp" Or a2 < 5 Or Mid(a1, a2 + 1, 3) <> "bmp") Then
                If Val(Mid(a1, 4, a2 - 4)) > LastScan Then LastScan = Val(Mid(a1, 4, a2 - 4))
                If Val(Mid(a1, 4, a2 - 4)) < FirstScan Then FirstScan = Val(Mid(a1, 4, a2 - 4))
                NoOffFiles = NoOffFiles + 1
            End If
            Application.DoEvents()
            a1 = Dir()
        Loop
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If Form59.Visible Then Form59.Close()
        If Form55.Visible Then Form55.Close()
        If Form54.Visible Then Form54.Close()
        Me.Close()
    End Sub
    Sub BringNamesFromFiles(ByVal MyFile As String)

        Dim NamePo As Integer
        Dim dat2, dat3, dat4, NameString As String
        Dim NoOfScan, NoOfScan2, ind1 As Integer
        NamePo = InStr(MyFile, ".")
        Dim ScanNa As String
        ' Subtracts 50000 and right-aligns the result to six characters: "bmp50012.bmp" gives 12,
        ' Str yields " 12", and padding gives "    12".
        ScanNa = Mid(MyFile, 4, NamePo - 4)
        ScanNa = Str(Val(ScanNa) - 50000)
        ScanNa = Space(6 - Len(ScanNa)) + ScanNa


        NameString = ""
        ' Spaces and the minus sign each widen to two characters, so "    12" becomes eight spaces
        ' then "12".
        For ind = 1 To 6
            If Mid(ScanNa, ind, 1) = " " Then
                NameString = NameString + "  "
                GoTo 320
            End If
            If Mid(ScanNa, ind, 1) = "-" Then
                NameString = NameString + " -"
                GoTo 320
            End If
            NameString = NameString + Mid(ScanNa, ind, 1)
320:    Next ind

        FreeFl = FreeFile()
        ' Record length 1 makes each record number a 1-based byte position.
        FileOpen(FreeFl, PathName + "\" + MyFile, OpenMode.Random, , , 1)
        dat2 = " "
        dat3 = ""

        ' Bytes 3 to 6 form one little-endian integer that locates the block read next.
        For n = 3 To 6
            FileGet(FreeFl, dat2, n, True)
            dat3 = dat3 + dat2
        Next n

        NoOfScan = CvI(dat3)
        NoOfScan2 = NoOfScan
        dat4 = Space(165)
        ' Reads the 165 bytes that follow that position.
        For n = 1 To 165
            NoOfScan2 = NoOfScan2 + 1
            FileGet(FreeFl, dat2, NoOfScan2, True)
            Mid(dat4, n, 1) = dat2
        Next n
        FileClose(FreeFl)
    End Sub
    Private Function CvI(ByRef dat4 As String) As Integer
        Dim p1, p2, p3, p4 As Integer
        p1 = Asc(Mid(dat4, 1, 1))
        p2 = Asc(Mid(dat4, 2, 1))
        p3 = Asc(Mid(dat4, 3, 1))
        p4 = Asc(Mid(dat4, 4, 1))
        ' Bytes 16, 2, 0, 0 give 16 + 2*256 = 528.
        CvI = p1 + p2 * 256 + p3 * 65536 + p4 * 16777216
    End Function

    ''' <summary>
    ''' Unchecks every checkboxC, then checks each one again and shows the slot number computed for
    ''' it.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim C As System.Windows.Forms.Control
        Dim C00 As checkboxC
        For Each C In Me.Controls
            If C.GetType Is GetType(checkboxC) Then
                C00 = CType(DirectCast(C, CheckBox), checkboxC)
                C00.Checked = False
            End If
        Next

        Dim C2 As System.Windows.Forms.Control
        Dim C20 As checkboxC
        Dim adj As Integer
        Dim scnum, scno As Integer

        scnum = 1
        scno = 0
        adj = 40
        For Each C2 In Me.Controls
            If C2.GetType Is GetType(checkboxC) Then
                scno = scno + 1
                ' For groups 2 to 33, slot 9 jumps to 11 and 18 jumps to 38. Any group rolls over
                ' after 40, so group 1 counts 1..40 and group 2 counts 1..8, 11..17, 38..40.
                If scnum >= 2 And scnum <= 33 Then
                    If scno = 9 Then
                        scno = 11
                    ElseIf scno = 18 Then
                        scno = 38
                    End If
                End If
                If scno > adj Then scnum = scnum + 1 : scno = 1
                C20 = CType(DirectCast(C2, CheckBox), checkboxC)
                C20.Checked = True
                MsgBox(scno)

            End If
        Next

        MsgBox("סוף")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        If Form59.Visible Then Form59.Close()
        If Form55.Visible Then Form55.Close()
        Busy = -1
        Button2.Visible = False
        If Form32.Visible Then Form32.Close()
        Label113.Text = ""
        Label114.Text = ""
        Label115.Text = ""
        Label116.Text = ""
        Label91.Text = "המתן"
        Label103.Text = ""
        Label105.Text = ""
        Label107.Text = ""
        Form1.clear()
        UpdateData()

        Tmr1.Interval = 100
        Tmr1.Start()

        ' DateAndTime.Timer counts seconds since midnight and wraps, so a wait started just before
        ' midnight could set tt past any value it reaches; this first waits for the day to turn.
        Do While TimeOfDay > #11:59:55 PM#
            Application.DoEvents()
        Loop

        Dim tt As Single
        ' Pumps messages during the three seconds so the timer and UI keep running.
        tt = DateAndTime.Timer + 3
        Do Until DateAndTime.Timer > tt
            Application.DoEvents()
        Loop

        Busy = 0

    End Sub

End Class
