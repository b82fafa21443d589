' Keeps a local folder of numbered plan files and exchanges them with an FTP server, also
' downloading them over HTTP. BringList scans the folder named in the registry for int*.bmp or
' bmp*.bmp names and records the lowest number, the highest number and the count. For the int
' group it also fills ListBox1 through BringNamesFromFiles, which reads a text block from each
' file at an offset stored inside it. The buttons move or copy the selected int file into the bmp
' series, delete int files, build a temporary file from FormFileName and upload it under the next
' free number, or download and then delete matching server files. LastScan and FirstScan are
' overwritten by every BringList call and are also reused as counters by the upload and download
' handlers.
Imports System.IO
Imports System.Net

Public Class Form17

    ''' <summary>
    ''' Highest number found by the latest BringList, which starts it at -1000000 on each scan.
    ''' Button6 keeps counting up from it, and Button7 reuses it for the highest matching number on
    ''' the server.
    ''' </summary>
    Private LastScan As Integer
    ''' <summary>
    ''' Lowest number found by the latest BringList. It starts each scan at 1000000 and is set to 0
    ''' when Dir finds no file at all. Button2, Button5 and Button6 test for that 0.
    ''' </summary>
    Private FirstScan As Integer
    ''' <summary>
    ''' File number from FreeFile, held only while BringNamesFromFiles has a file open.
    ''' </summary>
    Private FreeFl As Integer
    ''' <summary>
    ''' Count of names that passed BringList's filter in the latest scan. For the int group it is
    ''' copied to PlaneFromInternet.
    ''' </summary>
    Private NoOffFiles As Integer
    ''' <summary>
    ''' Folder read from the registry at the start of every BringList call. Button3 and Button4 use
    ''' the value left by the last scan.
    ''' </summary>
    Private PathName As String
    Private FileName As String
    ''' <summary>
    ''' Holds a bare file name in Button2 and Button5 but a full path in Button6.
    ''' </summary>
    Private NewFile As String

    ''' <summary>
    ''' Restarts Tmr4, which Form17_Load stops, so the two handlers bracket the time this form is
    ''' open.
    ''' </summary>
    Private Sub Form17_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Tmr4.Start()
    End Sub
    ''' <summary>
    ''' Sends an FTP name-list request with User1/Passw1 and returns the whole reply as one string.
    ''' Errors are not caught here, so every caller wraps the call in Try. Callers then split the
    ''' text into 16-character entries.
    ''' </summary>
    Private Function GetDirectoryListing(ByVal path As String) As String
        ' Get the object used to communicate with the server.
        Dim request As FtpWebRequest = WebRequest.Create(path)
        Dim oCredentials As New Net.NetworkCredential(User1, Passw1)
        request.Credentials = oCredentials
        request.Method = WebRequestMethods.Ftp.ListDirectory
        Dim response As FtpWebResponse = request.GetResponse
        Dim responseStream As IO.Stream = response.GetResponseStream
        Dim sr As StreamReader = New StreamReader(responseStream)
        ' Assigning to the function name sets the return value, so the reader and the response can
        ' still be closed afterwards.
        GetDirectoryListing = sr.ReadToEnd
        sr.Close()
        response.Close()
    End Function
    ''' <summary>
    ''' Returns False only when the URI scheme is not ftp. Any refusal by the server is raised by
    ''' GetResponse as an exception instead, which is why Button6 and Button8 catch exceptions
    ''' around the call.
    ''' </summary>
    Public Function DeleteFileOnServer(ByVal serverUri As Uri) As Boolean

        ' The serverUri parameter should start with the ftp:// scheme.
        If serverUri.Scheme <> Uri.UriSchemeFtp Then
            Return False
        End If
        ' Get the object used to communicate with the server.
        Dim request As FtpWebRequest = WebRequest.Create(serverUri)
        request.Credentials = New NetworkCredential(User1, Passw1)
        ' Request that the file be deleted.
        request.Method = WebRequestMethods.Ftp.DeleteFile
        Dim response As FtpWebResponse = request.GetResponse()
        ' The status goes to the console, not to any label on the form.
        Console.WriteLine("Delete status: {0}", response.StatusDescription)
        response.Close()
        Return True
    End Function

    ''' <summary>
    ''' Moves the selected int file into the bmp series by renaming it to a number just below the
    ''' lowest existing bmp number.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' With no selection the handler only asks Tmr3 to blink this button, tagged F17B2, at 100
        ' ms. The selection is required because the file name is rebuilt from the selected line.
        If ListBox1.SelectedIndex < 0 Then
            If NoOfBlink <> 1 And NoOfBlink <> 2 Then 'nothing is alreadey with blink
                ItemToBlink = "F17B2"
                NoOfBlink = 1
                Tmr3.Interval = 100
                Tmr3.Start()
            End If
            Exit Sub
        End If
        ' Form1.clear, and EndEGU when FirstTime is nonzero, run before any file is touched, even
        ' if the rename later fails.
        Form1.clear()
        If FirstTime <> 0 Then
            Form1.EndEGU()
        End If
        ' For the bmp group BringList leaves ListBox1 untouched, so the selected index read below
        ' is still valid; this call only refreshes FirstScan.
        BringList("bmp")
        ' Picks the next name below the lowest one. If the lowest is bmp50003.bmp, FirstScan
        ' becomes 50002 and the new name is bmp50002.bmp. With no bmp file FirstScan is 0, so the
        ' first name is bmp50001.bmp. A file numbered 0 would also give 0 here.
        If FirstScan = 0 Then
            FirstScan = 50001
        Else
            FirstScan = FirstScan - 1
        End If
        ' Str puts a leading space before a non-negative number, and Mid from position 2 drops it.
        ' A negative number starts with its minus sign and is used whole, so -3 gives bmp-3.bmp.
        If FirstScan >= 0 Then 'if a positive number then put zeroes before
            NewFile = "bmp" & Mid(Str(FirstScan), 2) & ".bmp"
        Else 'if a negative number then put minus before
            NewFile = "bmp" & Str(FirstScan) & ".bmp"
        End If
        Dim intarnet As Integer
        ' Rebuilds the file number from the list text. All but its last 66 characters hold the
        ' padded offset written by BringNamesFromFiles. An offset of 7 gives int50007.bmp.
        intarnet = 50000 + Val(ListNumberText(ListBox1.Items(ListBox1.SelectedIndex)))
        If intarnet < 0 Then 'if a negative number then put minus before
            FileName = "int" & Str(intarnet) & ".bmp"
        Else 'if a positive number then put zeroes before
            FileName = "int" & Mid(Str(intarnet), 2) & ".bmp"
        End If
        Try
            ' Any error from Rename, such as a missing source or an existing target, skips the
            ' increment and is otherwise ignored.
            Rename(PathName & "\" & FileName, PathName & "\" & NewFile)
            PlansInFlow = PlansInFlow + 1
        Catch
        End Try
        ' Rescans after the rename so the moved file leaves the list. This clears ListBox1, which
        ' is why the selection had to be read first.
        BringList("int")
        ' Tmr5 is kept stopped while Form1.LookInInternet2 runs, the same bracket used by every
        ' caller in this form.
        Tmr5.Stop()
        Form1.LookInInternet2()
        Tmr5.Start()
        ' The caption shows PlansInFlow in parentheses, with Str's leading space removed.
        Form1.Button8.Text = "(" & Mid(Str(PlansInFlow), 2) & ") " & "תוכניות בזרימה"
        Tmr1.Interval = 100
        Tmr1.Start()
    End Sub
    ''' <summary>
    ''' Combines four characters as a little-endian number, first character lowest. Codes 16, 1, 0,
    ''' 0 give 16 + 256 = 272. The result fits an Integer only while the fourth code is below 128.
    ''' </summary>
    Private Function CvI(ByRef dat4 As String) As Integer
        Dim d1, d2, d3, d4, PointToNext As Integer
        d1 = Asc(Mid(dat4, 1, 1))
        d2 = Asc(Mid(dat4, 2, 1))
        d3 = Asc(Mid(dat4, 3, 1))
        d4 = Asc(Mid(dat4, 4, 1))
        PointToNext = d1 + d2 * 256 + d3 * 256 * 256 + d4 * 256 * 256 * 256
        Return PointToNext
    End Function
    ''' <summary>
    ''' Builds one ListBox1 line per int file: a widened form of the file's number minus 50000,
    ''' followed by 66 characters read from inside the file.
    ''' </summary>
    Public Sub BringNamesFromFiles(ByVal MyFile As String)
        Dim FirstLine As Integer
        Dim NumberPrefix, OneChar As String
        Dim dotlocation As Integer
        Dim SizeChars As String
        Dim k As Integer 'counter for add zeroes before 1 or 2 digit numbers
        dotlocation = InStr(MyFile, ".")
        Dim FileNum As String
        ' Takes the characters between the three-letter prefix and the dot, e.g. 50007 from
        ' int50007.bmp.
        FileNum = Mid(MyFile, 4, dotlocation - 4)
        ' Continuing the example, 50007 - 50000 = 7, Str gives " 7", and padding makes "     7".
        ' An offset whose Str form is longer than six characters gives Space$ a negative length,
        ' so the offset must fit in six characters.
        FileNum = Str(Val(FileNum) - 50000)
        FileNum = Space$(6 - Len(FileNum)) & FileNum 'compare length of variables to include zeroes before
        NumberPrefix = ""
        k = 1
        ' Each space becomes two spaces, a minus becomes " -", and digits are copied. So "     7"
        ' becomes ten spaces and "7", and "   -10" becomes six spaces, " -" and "10".
        Do While k <= 6
            'following line changes nathing if existing string, or "  " if space, or " -" for negative
            If Mid(FileNum, k, 1) = " " Then
                NumberPrefix = NumberPrefix & "  "
            ElseIf Mid(FileNum, k, 1) = "-" Then
                NumberPrefix = NumberPrefix & " -"
            Else
                NumberPrefix = NumberPrefix & Mid(FileNum, k, 1)
            End If
            k = k + 1
        Loop
        FreeFl = FreeFile() 'get a free file number
        ' Record length 1 makes record number n the byte at file offset n - 1.
        FileOpen(FreeFl, PathName & "\" & MyFile, OpenMode.Random, OpenAccess.Default, OpenShare.Default, 1) 'open the file
        OneChar = " "
        SizeChars = ""
        k = 3
        ' Records 3 to 6 are the bytes at offsets 2 to 5, which CvI turns into the start offset of
        ' the text block.
        Do While k <= 6
            FileGet(FreeFl, OneChar, k, True) ' read a character from the file into OneChar
            SizeChars = SizeChars & OneChar ' add the read character/characters to the Point reading
            k = k + 1
        Loop
        FirstLine = CvI(SizeChars) ' convert the point reading in its string format, into integer
        Dim j As Integer
        Dim FirstPart As String
        ' j is raised before each read, so the loop reads records FirstLine+1 to FirstLine+165. A
        ' start value of 272 reads records 273 to 437.
        j = FirstLine
        FirstPart = Space$(165)
        k = 1
        Do While k <= 165
            j = j + 1
            FileGet(FreeFl, OneChar, j, True)
            Mid(FirstPart, k, 1) = OneChar
            k = k + 1
        Loop
        FileClose(FreeFl)
        ' The line holds no file name, so the handlers must rebuild the name from this prefix.
        ListBox1.Items.Add(NumberPrefix & Mid(FirstPart, 86, 66))
    End Sub
    ''' <summary>
    ''' Scans PathName for the given three-letter group and updates FirstScan, LastScan and
    ''' NoOffFiles. For the int group it also rebuilds ListBox1 and the count captions.
    ''' </summary>
    Public Sub BringList(ByVal GroupOfFile As String)
        Dim Ext As Integer
        Dim MyFile As String
        PathName = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "PathName", Nothing)
        ' Only the int scan resets the list; a bmp scan changes the counters and nothing else.
        If GroupOfFile = "int" Then
            ListBox1.Items.Clear()
            ListBox1.Visible = True
        End If
        ' Sentinels that any real file number replaces on the first comparison.
        LastScan = -1000000
        FirstScan = 1000000
        NoOffFiles = 0
        ' Processes pending window messages, here and between files, so the form keeps responding
        ' during a long scan.
        Application.DoEvents()
        ' Dir with a pattern starts a search, and each later Dir() with no argument continues it.
        ' Nothing inside the loop may start another Dir search, and BringNamesFromFiles does not.
        MyFile = Dir(PathName & "\" & GroupOfFile & "*.bmp") 'get the first file name
        ' FirstScan is set to 0 only when no name matched the pattern at all.
        If MyFile = "" Then 'if there is no file
            FirstScan = 0
        Else
            Ext = InStr(MyFile, ".")
            ' Ext < 5 rejects names with nothing between the prefix and the dot: int.bmp has its
            ' dot at 4.
            If Mid(MyFile, 1, 3) <> GroupOfFile Or Ext < 5 Or Mid(MyFile, Ext + 1, 3) <> "bmp" Then
                'Do Nothing
            Else
                If GroupOfFile = "int" Then
                    BringNamesFromFiles(MyFile)
                End If
                ' The number is Val of the characters before the dot: int50007.bmp gives 50007,
                ' and int-3.bmp gives -3.
                If Val(Mid(MyFile, 4, Ext - 4)) > LastScan Then
                    LastScan = Val(Mid(MyFile, 4, Ext - 4))
                End If
                If Val(Mid(MyFile, 4, Ext - 4)) < FirstScan Then
                    FirstScan = Val(Mid(MyFile, 4, Ext - 4))
                End If
                NoOffFiles = NoOffFiles + 1
            End If
            Application.DoEvents()
            MyFile = Dir() 'get the second file name

            ' Repeats the first-name steps for each further name until Dir returns an empty
            ' string.
            Do While MyFile <> ""
                Ext = InStr(MyFile, ".")
                If Mid(MyFile, 1, 3) <> GroupOfFile Or Ext < 5 Or Mid(MyFile, Ext + 1, 3) <> "bmp" Then
                    'Do Nothing
                Else
                    If GroupOfFile = "int" Then
                        BringNamesFromFiles(MyFile)
                    End If
                    If Val(Mid(MyFile, 4, Ext - 4)) > LastScan Then
                        LastScan = Val(Mid(MyFile, 4, Ext - 4))
                    End If
                    If Val(Mid(MyFile, 4, Ext - 4)) < FirstScan Then
                        FirstScan = Val(Mid(MyFile, 4, Ext - 4))
                    End If
                    NoOffFiles = NoOffFiles + 1
                End If
                Application.DoEvents()
                MyFile = Dir() 'get the next file name
            Loop
        End If
        ' Only an int scan publishes its count to PlaneFromInternet and the two count captions.
        If GroupOfFile = "int" Then
            PlaneFromInternet = NoOffFiles
            Form1.Button29.Text = "(" & Mid(Str(NoOffFiles), 2) & ") " & "אינטרנט-שלח/קבל"
            Label1.Text = "(" & Mid(Str(NoOffFiles), 2) & ") " & "תוכניות מהאינטרנט"
        End If
    End Sub

    Private Sub Form17_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Tmr4 stays stopped until the form closes. Tmr5 stays stopped until after the first scan
        ' and the call to LookInInternet2.
        Tmr4.Stop()
        Tmr5.Stop()
        ' The built-in tooltip is switched off, but its texts are still read with GetToolTip and
        ' shown in Label13 by the MouseEnter handlers.
        ToolTip1.Active = False
        Label5.Visible = False
        Label6.Visible = False
        Label7.Visible = False
        Label8.Visible = False
        Label9.Visible = False
        Label10.Visible = False
        Label12.Visible = False
        ' Must run first: it sets PathName, which Button3 and Button4 use without scanning again.
        BringList("int")
        Form1.LookInInternet2()
        Tmr5.Start()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Deletes the selected int file, whose name is rebuilt as in Button2, then rescans and
    ''' refreshes Form1.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If ListBox1.SelectedIndex < 0 Then
            If NoOfBlink <> 1 And NoOfBlink <> 2 Then 'nothing is alreadey with blink
                ItemToBlink = "F17B3"
                NoOfBlink = 1
                Tmr3.Interval = 100
                Tmr3.Start()
            End If
            Exit Sub
        End If
        Dim intarnet As Integer
        intarnet = 50000 + Val(ListNumberText(ListBox1.Items(ListBox1.SelectedIndex)))
        If intarnet < 0 Then 'if a negative number then put minus before
            FileName = "int" & Str(intarnet) & ".bmp"
        Else 'if a positive number then put zeroes before
            FileName = "int" & Mid(Str(intarnet), 2) & ".bmp"
        End If
        Try
            ' A failed Kill is ignored, and the rescan simply shows the folder as it is.
            Kill(PathName & "\" & FileName)
        Catch : End Try
        BringList("int")
        Tmr5.Stop()
        Form1.LookInInternet2()
        Tmr5.Start()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Kill accepts the wildcard, so this deletes every int*.bmp in PathName. When none exists,
    ''' Kill raises, and the Catch ignores it.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            Kill(PathName & "\" & "int*.bmp")
        Catch : End Try
        BringList("int")
        Tmr5.Stop()
        Form1.LookInInternet2()
        Tmr5.Start()
    End Sub

    ''' <summary>
    ''' Same steps as Button2, but it copies instead of renaming, so the int file stays. The list
    ''' and LookInInternet2 are not refreshed.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If ListBox1.SelectedIndex < 0 Then
            If NoOfBlink <> 1 And NoOfBlink <> 2 Then 'nothing is alreadey with blink
                ItemToBlink = "F17B5"
                NoOfBlink = 1
                Tmr3.Interval = 100
                Tmr3.Start()
            End If
            Exit Sub
        End If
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
        If FirstScan >= 0 Then 'if a positive number then put zeroes before
            NewFile = "bmp" & Mid(Str(FirstScan), 2) & ".bmp"
        Else 'if a negative number then put minus before
            NewFile = "bmp" & Str(FirstScan) & ".bmp"
        End If
        Dim intarnet As Integer
        intarnet = 50000 + Val(ListNumberText(ListBox1.Items(ListBox1.SelectedIndex)))
        If intarnet < 0 Then 'if a negative number then put minus before
            FileName = "int" & Str(intarnet) & ".bmp"
        Else 'if a positive number then put zeroes before
            FileName = "int" & Mid(Str(intarnet), 2) & ".bmp"
        End If
        Try
            ' CopyFile without the overwrite flag raises if NewFile already exists.
            My.Computer.FileSystem.CopyFile(PathName & "\" & FileName, PathName & "\" & NewFile)
            ' The count is raised only when the copy went through.
            PlansInFlow = PlansInFlow + 1
        Catch : End Try
        Form1.Button8.Text = "(" & Mid(Str(PlansInFlow), 2) & ") " & "תוכניות בזרימה"
        Tmr1.Interval = 100
        Tmr1.Start()
    End Sub

    ''' <summary>
    ''' Builds a temporary file from FormFileName and uploads it to Ftp2Plans under the
    ''' five-character prefix in TextBox1, plus the next number after the last matching server
    ''' entry.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim X, Z, Title As String
        Dim file1, file2, jj, k As Integer
        Dim LoadFileNameEGU As String
        ' Nothing is sent while PlansInFlow is 0; the button is blinked instead.
        If PlansInFlow = 0 Then  'there is no plan for sending?
            If NoOfBlink <> 1 And NoOfBlink <> 2 Then 'nothing is alreadey with blink
                ItemToBlink = "F17B7"
                NoOfBlink = 1
                Tmr3.Interval = 100
                Tmr3.Start()
            End If
            Exit Sub
        End If
        Label5.Visible = False
        Label6.Visible = False
        Label7.Visible = False
        Label8.Visible = False
        Label9.Visible = False
        Label10.Visible = False
        Application.DoEvents()
        ' The text must be five characters with Val of at least 10000. 12345 passes, while 01234
        ' (Val 1234) and 12a45 (Val 12) fail.
        If Len(TextBox1.Text) <> 5 Or Val(TextBox1.Text) < 10000 Then
            Label5.Visible = True
            Form1.Gong()
            Exit Sub
        End If
        Label12.Visible = True
        Dim listdir As String
        listdir = ""
        ' A successful listing sets InterNet to 1 and updates captions on other forms. A failure
        ' raises InterNet while it lies strictly between 0 and InterNetMax. listdir then stays
        ' empty and the upload still goes ahead.
        Try
            Form1.Label41.Visible = True
            Application.DoEvents()
            listdir = GetDirectoryListing(Ftp2Plans)
            InterNet = 1
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "InterNet", InterNet)
            Form12.Button9.UseVisualStyleBackColor = True
            Form12.Button9.Text = "כעת עם גישה לאינטרנט"
            Form58.Button9.Text = "אינטרנט-כן"
            Form1.Label36.Visible = False
            Form1.Label41.Visible = False
        Catch ex As Exception
            Form1.Label41.Visible = False
            If InterNet > 0 And InterNet < InterNetMax Then
                InterNet = InterNet + 1
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "InterNet", InterNet)
            End If
        End Try
        LastScan = -1000000
        If listdir <> "" Then
            ' Walks the entries backwards in 16-character steps: a 48-character listing gives jj =
            ' 33, 17, 1. Setting jj to 1 makes Next step to -15 and end the loop, so the last
            ' listed matching entry sets LastScan.
            For jj = Len(listdir) + 1 - 16 To 1 Step -16
                If Mid(listdir, jj, 5) = TextBox1.Text Then
                    If Val(Mid(listdir, jj + 5, 5)) > LastScan Then LastScan = Val(Mid(listdir, jj + 5, 5)) : jj = 1
                End If
            Next
        End If
        ' With no listing or no match, numbering restarts so the title ends in 50001.
        If LastScan = -1000000 Then
            LastScan = 50000 ' it is the minimum listed FTP file
        End If
        ' With prefix 12345 and last match 1234550007.bmp, the title is 1234550008.bmp. That is 14
        ' characters while the number has five digits, which matches the entry width the scans
        ' expect.
        Title = TextBox1.Text & Mid(Str(LastScan + 1), 2) & ".bmp" 'this is the title
        ' GetFileInfo succeeds even for a missing file. The Length read below raises instead, and
        ' the Catch reports it with Label10.
        Dim fi As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(FormFileName)
        Dim FileLength As Integer
        Try
            FileLength = fi.Length
        Catch
            Label10.Visible = True
            Form1.Gong()
            Exit Sub
        End Try
        ' Any old temporary file is removed first, and errors from Kill are ignored.
        LoadFileNameEGU = "c:\turbo\tmp.bmp"
        Try
            Kill(LoadFileNameEGU)
        Catch
        End Try
        ' Files over 10000 bytes are rebuilt from the fixed block plus part of the source. Smaller
        ' files are copied unchanged.
        If FileLength > 10000 Then 'so it is a normal file
            ' A holds the 246 fixed values written as the first bytes of the rebuilt file.
            Dim A(0 To 245) As UInt16
            A(0) = 66
            A(1) = 77
            A(2) = 246
            A(3) = 0
            A(4) = 0
            A(5) = 0
            A(6) = 0
            A(7) = 0
            A(8) = 0
            A(9) = 0
            A(10) = 54
            A(11) = 0
            A(12) = 0
            A(13) = 0
            A(14) = 40
            A(15) = 0
            A(16) = 0
            A(17) = 0
            A(18) = 10
            A(19) = 0
            A(20) = 0
            A(21) = 0
            A(22) = 6
            A(23) = 0
            A(24) = 0
            A(25) = 0
            A(26) = 1
            A(27) = 0
            A(28) = 24
            A(29) = 0
            A(30) = 0
            A(31) = 0
            A(32) = 0
            A(33) = 0
            A(34) = 192
            A(35) = 0
            A(36) = 0
            A(37) = 0
            A(38) = 18
            A(39) = 23
            A(40) = 0
            A(41) = 0
            A(42) = 18
            A(43) = 23
            A(44) = 0
            A(45) = 0
            A(46) = 0
            A(47) = 0
            A(48) = 0
            A(49) = 0
            A(50) = 0
            A(51) = 0
            A(52) = 0
            A(53) = 0
            A(54) = 255
            A(55) = 255
            A(56) = 255
            A(57) = 255
            A(58) = 255
            A(59) = 255
            A(60) = 255
            A(61) = 255
            A(62) = 255
            A(63) = 255
            A(64) = 255
            A(65) = 255
            A(66) = 255
            A(67) = 255
            A(68) = 255
            A(69) = 255
            A(70) = 255
            A(71) = 255
            A(72) = 255
            A(73) = 255
            A(74) = 255
            A(75) = 255
            A(76) = 255
            A(77) = 255
            A(78) = 255
            A(79) = 255
            A(80) = 255
            A(81) = 255
            A(82) = 255
            A(83) = 255
            A(84) = 0
            A(85) = 0
            A(86) = 255
            A(87) = 255
            A(88) = 255
            A(89) = 255
            A(90) = 255
            A(91) = 255
            A(92) = 255
            A(93) = 255
            A(94) = 255
            A(95) = 255
            A(96) = 255
            A(97) = 255
            A(98) = 255
            A(99) = 255
            A(100) = 255
            A(101) = 255
            A(102) = 255
            A(103) = 255
            A(104) = 255
            A(105) = 255
            A(106) = 255
            A(107) = 255
            A(108) = 255
            A(109) = 255
            A(110) = 255
            A(111) = 255
            A(112) = 255
            A(113) = 255
            A(114) = 255
            A(115) = 255
            A(116) = 0
            A(117) = 0
            A(118) = 255
            A(119) = 255
            A(120) = 255
            A(121) = 189
            A(122) = 189
            A(123) = 255
            A(124) = 208
            A(125) = 208
            A(126) = 255
            A(127) = 217
            A(128) = 217
            A(129) = 255
            A(130) = 255
            A(131) = 255
            A(132) = 255
            A(133) = 225
            A(134) = 225
            A(135) = 255
            A(136) = 189
            A(137) = 189
            A(138) = 255
            A(139) = 225
            A(140) = 225
            A(141) = 255
            A(142) = 189
            A(143) = 189
            A(144) = 255
            A(145) = 225
            A(146) = 225
            A(147) = 255
            A(148) = 0
            A(149) = 0
            A(150) = 255
            A(151) = 255
            A(152) = 255
            A(153) = 225
            A(154) = 225
            A(155) = 255
            A(156) = 217
            A(157) = 217
            A(158) = 255
            A(159) = 217
            A(160) = 217
            A(161) = 255
            A(162) = 225
            A(163) = 225
            A(164) = 255
            A(165) = 199
            A(166) = 199
            A(167) = 255
            A(168) = 178
            A(169) = 178
            A(170) = 255
            A(171) = 199
            A(172) = 199
            A(173) = 255
            A(174) = 178
            A(175) = 178
            A(176) = 255
            A(177) = 199
            A(178) = 199
            A(179) = 255
            A(180) = 0
            A(181) = 0
            A(182) = 255
            A(183) = 255
            A(184) = 255
            A(185) = 255
            A(186) = 255
            A(187) = 255
            A(188) = 255
            A(189) = 255
            A(190) = 255
            A(191) = 255
            A(192) = 255
            A(193) = 255
            A(194) = 255
            A(195) = 255
            A(196) = 255
            A(197) = 255
            A(198) = 255
            A(199) = 255
            A(200) = 255
            A(201) = 255
            A(202) = 255
            A(203) = 255
            A(204) = 255
            A(205) = 255
            A(206) = 255
            A(207) = 255
            A(208) = 255
            A(209) = 255
            A(210) = 255
            A(211) = 255
            A(212) = 0
            A(213) = 0
            A(214) = 255
            A(215) = 255
            A(216) = 255
            A(217) = 255
            A(218) = 255
            A(219) = 255
            A(220) = 255
            A(221) = 255
            A(222) = 255
            A(223) = 255
            A(224) = 255
            A(225) = 255
            A(226) = 255
            A(227) = 255
            A(228) = 255
            A(229) = 255
            A(230) = 255
            A(231) = 255
            A(232) = 255
            A(233) = 255
            A(234) = 255
            A(235) = 255
            A(236) = 255
            A(237) = 255
            A(238) = 255
            A(239) = 255
            A(240) = 255
            A(241) = 255
            A(242) = 255
            A(243) = 255
            A(244) = 0
            A(245) = 0
            file1 = FreeFile() 'get the first free file number
            FileOpen(file1, LoadFileNameEGU, OpenMode.Output)
            ' Z gets one character per value of A, converted by Chr256.
            Z = Space(246)
            For jj = 1 To 246
                Mid(Z, jj, 1) = Chr256(A(jj - 1)) 'put in Z character from the array
            Next
            ' Print, unlike PrintLine, adds no line break, so the copied data can start at record
            ' 247.
            Print(file1, Z) 'print the first 246 bytes of the file
            FileClose(file1)
            file2 = FreeFile() 'get the second free file number
            Dim FirstLine As Integer
            Dim FirstMarker As Integer
            Dim dat4 As String
            Try
                ' If the source cannot be opened, the handler leaves with only the 246 fixed bytes
                ' written, and nothing is uploaded.
                FileOpen(file2, FormFileName, OpenMode.Random, OpenAccess.Default, OpenShare.Default, 1) 'open the files
            Catch ex As Exception
                FileClose(file2)
                Exit Sub
            End Try
            X = " "
            dat4 = ""
            ' Reads the same stored start offset at records 3 to 6 as BringNamesFromFiles.
            For jj = 3 To 6
                FileGet(file2, X, jj, True) ' read a character from the file into X
                dat4 = dat4 & X ' add the read character/characters to the Point reading
            Next
            FirstLine = CvI(dat4) ' convert the point reading in its string format, into integer
            ' Copies from record FirstLine+1 to the end. With FirstLine 272 and a length of 10500,
            ' records 273 to 10500 (10228 bytes) land in records 247 to 10474.
            FirstMarker = FirstLine + 1
            file1 = FreeFile() 'get a new free file number
            FileOpen(file1, LoadFileNameEGU, OpenMode.Random, OpenAccess.Default, OpenShare.Default, 1) 'open a file to put in information
            jj = 246
            For k = FirstMarker To FileLength
                FileGet(file2, X, k, True) 'get bytes from FormFileName
                jj = jj + 1
                FilePut(file1, X, jj, True) 'put bytes in LoadFileNameEGU starting from byte 247
            Next
            ' The first copied byte is raised by 100 when its code is 1, 2, 3, 16 or 17; any other
            ' code is kept.
            FileGet(file1, X, 247, True) 'get the byte #247
            If Asc(X) = 1 Then
                X = Chr256(101)
            ElseIf Asc(X) = 2 Then
                X = Chr256(102)
            ElseIf Asc(X) = 3 Then
                X = Chr256(103)
            ElseIf Asc(X) = 16 Then
                X = Chr256(116)
            ElseIf Asc(X) = 17 Then
                X = Chr256(117)
            End If
            FilePut(file1, X, 247, True)
            FileClose(file2) 'close all open files
            FileClose(file1)
        Else 'if the file is smaller than the minimal lenght
            Try
                My.Computer.FileSystem.CopyFile(FormFileName, LoadFileNameEGU)
            Catch
            End Try
        End If
        ' Runs after both branches: records 253 to 261, nine bytes, are overwritten with spaces
        ' before the upload.
        file1 = FreeFile() 'open a file
        FileOpen(file1, LoadFileNameEGU, OpenMode.Random, OpenAccess.Default, OpenShare.Default, 1)
        X = " "
        For jj = 247 + 6 To 255 + 6
            FilePut(file1, X, jj, True)
        Next
        FileClose(file1)
        Try
            Form1.Label41.Visible = True
            Application.DoEvents()
            ' On success the prefix is cleared and Button7 is disabled. On failure Label7 shows
            ' and Form1 sounds the gong.
            My.Computer.Network.UploadFile(LoadFileNameEGU, Ftp2Plans & Title, User1, Passw1)
            Label6.Visible = True
            TextBox1.Text = ""
            Button7.Enabled = False
            Form1.Label41.Visible = False
        Catch
            Form1.Label41.Visible = False
            Label7.Visible = True
            Form1.Gong()
        End Try
        Label12.Visible = False
    End Sub

    ''' <summary>
    ''' Downloads every server entry whose prefix equals Station, saves each as the next int number,
    ''' and deletes it from the server.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Label5.Visible = False
        Label6.Visible = False
        Label7.Visible = False
        Label8.Visible = False
        Label9.Visible = False
        Label10.Visible = False
        Button6.Enabled = False
        ' The scan sets LastScan to the highest local int number, so downloads continue after it.
        ' With no int file FirstScan is 0, and counting starts after 50000.
        BringList("int")
        If FirstScan = 0 Then
            LastScan = 50000
        End If
        Dim listdir As String
        listdir = ""
        Dim jj As Integer
        Try
            Form1.Label41.Visible = True
            Application.DoEvents()
            listdir = GetDirectoryListing(Ftp2Plans)
            InterNet = 1
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "InterNet", InterNet)
            Form12.Button9.UseVisualStyleBackColor = True
            Form12.Button9.Text = "כעת עם גישה לאינטרנט"
            Form58.Button9.Text = "אינטרנט-כן"
            Form1.Label36.Visible = False
            Form1.Label41.Visible = False
        Catch ex As Exception
            Form1.Label41.Visible = False
            If InterNet > 0 And InterNet < InterNetMax Then
                InterNet = InterNet + 1
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "InterNet", InterNet)
            End If
            Label9.Visible = True
            Form1.Gong()
            Button6.Enabled = True
            If PlaneFromInternet <> 0 Then
                Form1.Button29.Text = "(" & Mid(Str(PlaneFromInternet), 2) & "?)אינטרנט-שלח/קבל"
                Form1.Button29.BackColor = Color.Cyan
                Form1.Button29.ForeColor = Color.Black
                Label1.Text = "(" & Mid(Str(PlaneFromInternet), 2) & "?) " & "תוכניות מהאינטרנט"
                Button6.BackColor = Color.Cyan
            Else
                Form1.Button29.Text = "(?) אינטרנט-שלח/קבל"
                Form1.Button29.BackColor = Color.FromArgb(210, 210, 240)
                Form1.Button29.ForeColor = Color.Black
                Label1.Text = "(?) " & "תוכניות מהאינטרנט"
                Button6.BackColor = Color.Cyan
            End If
            Exit Sub
        End Try
        Dim NOF As Integer
        NOF = -1
        Dim Titlestr As String
        If listdir <> "" Then
            ' Walks entries forward in 16-character steps and stops when fewer than 16 characters
            ' remain.
            For jj = 1 To Len(listdir) - 15 Step 16
                If Mid(listdir, jj, 5) = Station Then
                    NOF = 0
                    Titlestr = Mid(listdir, jj, 14)
                    ' LastScan advances before the download, so a failed download still uses up a
                    ' number. With int50002.bmp highest and two matches, the files become
                    ' int50003.bmp and int50004.bmp.
                    LastScan = LastScan + 1
                    If LastScan >= 0 Then 'if a positive number then put zeroes before
                        NewFile = PathName & "\" & "int" & Mid(Str(LastScan), 2) & ".bmp"
                    Else 'if a negative number then put minus before
                        NewFile = PathName & "\" & "int" & Str(LastScan) & ".bmp"
                    End If
                    Try
                        Form1.Label41.Visible = True
                        Application.DoEvents()
                        ' The same 14-character title is fetched over HTTP and then deleted over
                        ' FTP. The delete runs only after DownloadFile returns, and an error from
                        ' either call reaches the Catch and shows Label9.
                        My.Computer.Network.DownloadFile( _
                             Http2Plans & Titlestr, NewFile)
                        Dim theUri As Uri = New Uri(Ftp2Plans & Titlestr)
                        ' Delete the file on the server and display the status.
                        If DeleteFileOnServer(theUri) = False Then
                            Label7.Visible = True
                            Form1.Gong()
                        Else
                        End If
                        LastPlanInInternet = 0
                        Form1.Label41.Visible = False
                    Catch ex As Exception
                        Form1.Label41.Visible = False
                        Label9.Visible = True
                        Form1.Gong()
                    End Try
                End If
            Next
        Else 'if there is no file in internet server
            Label8.Visible = True
            Form1.Gong()
        End If
        ' NOF is still -1 when no entry matched Station.
        If NOF <> 0 Then  'If it was no file in internet server for this office
            Label8.Visible = True
            Form1.Gong()
        End If
        ' Rescans so the downloads appear and PlaneFromInternet, which decides the colours below,
        ' is current.
        BringList("int")
        Button6.Enabled = True
        Button6.UseVisualStyleBackColor = True
        Button6.ForeColor = Color.Green
        If PlaneFromInternet <> 0 Then
            Form1.Button29.ForeColor = Color.Black
            Form1.Button29.BackColor = Color.Cyan
        Else
            Form1.Button29.BackColor = Color.FromArgb(210, 210, 240)
            Form1.Button29.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Deletes every entry in the listing, whatever its prefix. A failed listing leaves listdir
    ''' empty, so nothing is deleted and no message is shown.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim listdir As String
        listdir = ""
        Dim jj As Integer
        Try
            Form1.Label41.Visible = True
            Application.DoEvents()
            listdir = GetDirectoryListing(Ftp2Plans)
            Form1.Label41.Visible = False
        Catch ex As Exception
            Form1.Label41.Visible = False
        End Try
        If listdir <> "" Then
            For jj = 1 To Len(listdir) - 15 Step 16
                Dim Titlestr As String
                Titlestr = Mid(listdir, jj, 14)
                Dim theUri As Uri = New Uri(Ftp2Plans & Titlestr)
                ' Delete the file on the server and display the status.
                Try
                    If DeleteFileOnServer(theUri) = False Then
                        Label7.Visible = True
                        Form1.Gong()
                    Else
                    End If
                Catch ex As Exception
                    Label7.Visible = True
                    Form1.Gong()
                End Try
            Next
        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
    End Sub

    ''' <summary>
    ''' When Explains is nonzero, Label13 shows the control's tooltip text just below it. The
    ''' handlers below repeat this with their own offsets, and each MouseLeave hides Label13 again.
    ''' </summary>
    Private Sub Button2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        If Explains = 0 Then Exit Sub

        Label13.Text = ToolTip1.GetToolTip(Button2)
        Label13.Location = New Point(Button2.Location.X - 44, Button2.Location.Y + 45)
        Label13.Show()
    End Sub

    Private Sub Button2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Label13.Hide()
    End Sub

    Private Sub Button5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseEnter
        If Explains = 0 Then Exit Sub

        Label13.Text = ToolTip1.GetToolTip(Button5)
        Label13.Location = New Point(Button5.Location.X - 46, Button5.Location.Y + 45)
        Label13.Show()
    End Sub

    Private Sub Button5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseLeave
        Label13.Hide()
    End Sub

    Private Sub Button3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseEnter
        If Explains = 0 Then Exit Sub

        Label13.Text = ToolTip1.GetToolTip(Button3)
        Label13.Location = New Point(Button3.Location.X - 0, Button3.Location.Y + 45)
        Label13.Show()
    End Sub

    Private Sub Button3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseLeave
        Label13.Hide()
    End Sub

    Private Sub Button4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseEnter
        If Explains = 0 Then Exit Sub

        Label13.Text = ToolTip1.GetToolTip(Button4)
        Label13.Location = New Point(Button4.Location.X - 0, Button4.Location.Y + 45)
        Label13.Show()
    End Sub

    Private Sub Button4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseLeave
        Label13.Hide()
    End Sub

    Private Sub label4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.MouseEnter
        If Explains = 0 Then Exit Sub

        Label13.Text = ToolTip1.GetToolTip(Label4)
        Label13.Location = New Point(Label4.Location.X - 65, Label4.Location.Y + 23)
        Label13.Show()
    End Sub

    Private Sub label4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.MouseLeave
        Label13.Hide()
    End Sub

    Private Sub Button6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseEnter
        If Explains = 0 Then Exit Sub

        Label13.Text = ToolTip1.GetToolTip(Button6)
        Label13.Location = New Point(Button6.Location.X - 17, Button6.Location.Y + 36)
        Label13.Show()
    End Sub

    Private Sub Button6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseLeave
        Label13.Hide()
    End Sub

    Private Sub Button7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.MouseEnter
        If Explains = 0 Then Exit Sub

        Label13.Text = ToolTip1.GetToolTip(Button7)
        ' The negative Y offset places the label above Button7 instead of below it.
        Label13.Location = New Point(Button7.Location.X - 61, Button7.Location.Y - 95)
        Label13.Show()
    End Sub

    Private Sub Button7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.MouseLeave
        Label13.Hide()

    End Sub
End Class
