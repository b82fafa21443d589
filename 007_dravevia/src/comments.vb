' Collects a comment with name, phone and email, packs it with the station number, an optional
' validated ID number and an optional attached file into a Person record, and uploads that record
' to an FTP folder. The shared systemstr links the handlers: the Load handler clears it, Button5
' fills it with the bytes of c:\turbo\tmp.bmp built from FormFileName, and Button1 copies it into
' the record. Button5 must therefore run before Button1 for an attachment to be sent. Button1
' writes the record to a local file, lists the FTP folder through GetDirectoryListing to choose
' the next comment number, then uploads the file under that name.
Imports System.Globalization
Imports System.Net
Imports System.IO

Public Class comments


    'Get Comments

    Private Function GetDirectoryListing(ByVal path As String) As String

        ' Sends an FTP name-listing request to path with the shared User1/Passw1 credentials and
        ' returns the whole reply as one string. Errors from GetResponse are not caught here, so
        ' the caller must catch them, as Button1_Click does.
        Dim req As FtpWebRequest = WebRequest.Create(path)
        Dim credentials As NetworkCredential = New NetworkCredential(User1, Passw1)
        req.Credentials = credentials
        req.Method = WebRequestMethods.Ftp.ListDirectory

        Dim response As FtpWebResponse = req.GetResponse()
        Dim responseStream As Stream = response.GetResponseStream()
        Dim reader As StreamReader = New StreamReader(responseStream)
        ' The Finally closes reader and response even when reading throws, so the FTP connection
        ' is released on both paths.
        Try
            Return reader.ReadToEnd
        Finally
            reader.Close()
            response.Close()
        End Try
    End Function

    ' Delete

    Public Function DeleteFileOnServer(ByVal serverUri As Uri) As Boolean

        ' Any URI whose scheme is not ftp returns False without contacting the server. Otherwise a
        ' delete is sent with the shared credentials and True is returned once a reply arrives;
        ' server refusals come back as exceptions from GetResponse rather than as False.
        If serverUri.Scheme <> Uri.UriSchemeFtp Then
            Return False
        End If
        Dim request As FtpWebRequest = WebRequest.Create(serverUri)
        request.Credentials = New NetworkCredential(User1, Passw1)
        request.Method = WebRequestMethods.Ftp.DeleteFile

        Dim response As FtpWebResponse = request.GetResponse()
        Console.WriteLine("Delete status: {0}", response.StatusDescription)
        response.Close()
        Return True

    End Function

    ''' <summary>
    ''' Record stored with FilePut in Binary mode and uploaded as one comment file. Button1 sets key
    ''' to 0, date1 to day-month-year, system to the attachment text held in systemstr, and idnum to
    ''' eight kept ID digits or an empty string.
    ''' </summary>
    Structure Person
        Dim key As Integer
        Dim date1 As String
        Dim time1 As String

        Dim Name As String
        Dim phone As String
        Dim email As String

        Dim comment As String
        Dim system As String
        Dim numstation As String
        Dim idnum As String
    End Structure
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
       
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' An empty comment is not sent; instead Tmr3 starts blinking the item named CommentsB1.
        ' The NoOfBlink test keeps a blink that is already running (value 1 or 2) from being
        ' restarted.
        If TextBox4.Text = "" Then
            If NoOfBlink <> 1 And NoOfBlink <> 2 Then
                ItemToBlink = "CommentsB1"
                NoOfBlink = 1
                Tmr3.Interval = 100
                Tmr3.Start()
            End If
            Exit Sub
        End If

        ' Hides both result labels and shows Label12 while sending; DoEvents lets that label paint
        ' before the blocking network calls below.
        Label7.Visible = False
        Label8.Visible = False
        Label12.Visible = True
        Application.DoEvents()

        Dim idnum2 As String
        idnum2 = ""
        If Station = "00000" Then
            ' Only the first visible form in this chain loses TopMost, together with this form, so
            ' the InputBox prompt is not hidden behind them; the same chain restores TopMost after
            ' the loop.
            If Form7.Visible = True Then Form7.TopMost = False Else If Form33.Visible = True Then Form33.TopMost = False Else If Form58.Visible = True Then Form58.TopMost = False _
            Else If Form9.Visible = True Then Form9.TopMost = False
            TopMost = False

            Dim ok4 As Integer
            Dim Temp3 As String
            Temp3 = ""
            ok4 = 0
            Temp3 = "אם ברצונך לאפשר לנו להחזיר לך תשובה," & Chr256(13) & " עלייך להכניס ת.ז :"

            ' Repeats the prompt until a valid ID is entered. Cancelling or an empty entry leaves
            ' the loop with idnum2 empty, so no ID is stored.
            While ok4 = 0

                idnum2 = InputBox(Temp3, "אנא הכנס מספר ת.ז על מנת שנוכל ליצור איתך קשר")
                If idnum2 = "" Then
                    Exit While
                End If

                'CHECK FIRST
                idnum2 = Mid(Str(1000000000 + Val(idnum2)), 3)
                ' The padding line above adds 1000000000 and drops Str's leading sign space plus
                ' the first digit, giving nine digits with leading zeros: "123456782" gives "
                ' 1123456782", then "123456782".
                Dim j, x, mone2, res1 As Integer
                j = 0
                ' Walks the first eight digits from right to left in pairs, decrementing x inside
                ' the loop. Positions 8, 6, 4 and 2 are doubled, with results above 9 replaced by
                ' their digit sum, and positions 7, 5, 3 and 1 are added as they are. For
                ' 123456782 this gives 7+3+8+4 plus 7+5+3+1, so j = 38.
                For x = Len(idnum2) - 1 To 1 Step -1
                    mone2 = Val(Mid(idnum2, x, 1)) * 2
                    If mone2 > 9 Then mone2 = Val(Mid(Str(mone2), 2, 1)) + Val(Mid(Str(mone2), 3, 1))
                    j = j + mone2
                    If x > 1 Then
                        x = x - 1
                        j = j + Val(Mid(idnum2, x, 1))
                    End If
                Next
                ' The check digit is the last character of 10 - (j Mod 10). For j = 38 that is 2,
                ' which matches the ninth digit of 123456782. When j Mod 10 is 0, res1 is 10 and
                ' its last character "0" is used.
                res1 = 10 - (j Mod 10)
                Dim myear As String
                myear = Mid(Str(res1), Len(Str(res1)), 1)
                If Not Mid(idnum2, Len(idnum2), 1) = myear Then
                    MsgBox("מספר ת.ז שגוי", vbOKOnly)
                Else
                    ok4 = 1
                End If
                'END  CHECK FIRST
            End While

            If Form7.Visible = True Then Form7.TopMost = True Else If Form33.Visible = True Then Form33.TopMost = True Else If Form58.Visible = True Then Form58.TopMost = True _
               Else If Form9.Visible = True Then Form9.TopMost = True
            TopMost = True
        End If

        If Not idnum2 = "" Then
            ' Keeps digits 2 through 9 of the nine-digit form, so 123456782 is stored as 23456782.
            idnum2 = Mid(idnum2, 2, 8)
            Dim k As Integer

            ' Any earlier idnum.txt is deleted, ignoring the error if it is absent, and then the
            ' kept digits are written. Write errors are ignored, so the comment is still sent
            ' without this file.
            k = FreeFile()
            Try
                Kill("c:\turbo\idnum.txt")
            Catch ex As Exception

            End Try

            Try

                FileOpen(k, "c:\turbo\idnum.txt", OpenMode.Output)
                Print(k, idnum2)
                FileClose(k)
            Catch ex As Exception
            End Try

        End If
        Dim time1, date1 As String

        Dim today As String
        Dim Str1 As String
        Str1 = ""
  


        Dim comment As Person

        today = DateString
        ' DateString is month-day-year; the Mid calls reorder it to day-month-year with dashes.
        date1 = Mid(today, 4, 2) & "-" & Mid(today, 1, 2) & "-" & Mid(today, 7, 4)
        today = TimeString
        time1 = today
        comment.key = 0
        comment.Name = TextBox1.Text
        comment.phone = TextBox2.Text
        comment.email = TextBox3.Text

        comment.comment = TextBox4.Text
        comment.date1 = date1
        comment.time1 = time1
        comment.system = systemstr
        comment.numstation = Station
        comment.idnum = idnum2

        Dim j1 As Integer
        j1 = FreeFile()
        Try

            j1 = FreeFile()
            ' The record is always written to local comment10000.txt whatever number it is
            ' uploaded under. A write error only closes the handle and processing continues.
            FileOpen(j1, "c:\turbo\comment10000.txt", OpenMode.Binary)
            FilePut(j1, comment)
            FileClose(j1)
        Catch
            FileClose(j1)
        End Try

        Dim lenmail As Integer
        lenmail = 0
        Dim strDirectories As String
        Dim strNameComment, numstr As String
        Dim maxitem, num As Integer
        strNameComment = ""


        Try
            Form1.Label41.Visible = True
            Application.DoEvents()
            ' Ftp3Mails serves both as the listed folder and, by plain concatenation, as the
            ' upload prefix, so it must already end with a path separator. A listing failure shows
            ' Label7 and abandons the send, leaving the local record file in place.
            strDirectories = GetDirectoryListing(Ftp3Mails)
            lenmail = Len(strDirectories)
            strNameComment = strDirectories
            Form1.Label41.Visible = False
        Catch ex As Exception

            Form1.Label41.Visible = False
            Label7.Visible = True
            Label12.Visible = False
            Exit Sub
        End Try

        numstr = ""
        num = 0
        numstr = ""
        maxitem = 0

        If Not lenmail = 0 Then
            ' Takes five characters that start eleven characters before the end of the listing, so
            ' the last entry must end in five digits, ".txt" and a two-character line break. For a
            ' listing ending "comment10005.txt" plus CRLF this reads "10005", adds one, strips
            ' Str's leading space and names the upload comment10006.txt. Non-numeric characters
            ' here make Int throw.
            numstr = Mid(strNameComment, lenmail - 10, 5)

            maxitem = Int(numstr) + 1
            numstr = Str(maxitem)
            numstr = Mid(numstr, 2)
            strNameComment = "comment" & numstr & ".txt"
        Else
            ' An empty listing falls back to the first number.
            strNameComment = "comment10000.txt"
        End If

        'comments 
        Try
            Form1.Label41.Visible = True
            Application.DoEvents()
            ' The local file is deleted only after a successful upload. On success Button1 is
            ' disabled so the same comment is not sent twice; on failure Label7 is shown and the
            ' local file remains.
            My.Computer.Network.UploadFile("c:\turbo\comment10000.txt", Ftp3Mails & strNameComment, User1, Passw1)
            Kill("c:\turbo\comment10000.txt")
            Label8.Visible = True
            Button1.Enabled = False
            Form1.Label41.Visible = False
        Catch ex As Exception
            Form1.Label41.Visible = False
            Label7.Visible = True
        End Try
        Label12.Visible = False
    End Sub
    Private Sub comments_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clears any attachment left from an earlier use of the shared systemstr, so a comment
        ' carries an attachment only if Button5 runs during this showing of the form.
        systemstr = ""

        ToolTip1.Active = False
        Label7.Visible = False
        Label8.Visible = False
        Label12.Visible = False
        Try
            ' Switches keyboard input to Hebrew; failure, for example when that layout is not
            ' installed, is ignored.
            Application.CurrentInputLanguage = InputLanguage.FromCulture(New CultureInfo("he-il"))
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Combines the character codes of the first four characters of dat4 in little-endian order.
    ''' Codes 16, 1, 0, 0 give 16 + 1*256 = 272. dat4 must hold at least four characters.
    ''' </summary>
    Private Function CvI(ByRef dat4 As String) As Integer

        Dim A1 As Integer

        Dim A2 As Integer
        Dim A3 As Integer
        Dim A4 As Integer
        Dim AC As Integer
        A1 = Asc(Mid(dat4, 1, 1))
        A2 = Asc(Mid(dat4, 2, 1))
        A3 = Asc(Mid(dat4, 3, 1))
        A4 = Asc(Mid(dat4, 4, 1))
        AC = A1 + A2 * 256 + A3 * 65536 + A4 * 16777216
        CvI = AC
    End Function

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Without a selected file the button text changes and nothing is attached.
        If FormFileName = "" Then
            Button5.Text = " אין תוכנית"
            Exit Sub
        End If
        Dim fff As System.IO.FileInfo
        Dim flsize As Integer
        fff = My.Computer.FileSystem.GetFileInfo(FormFileName)
        Try
            ' GetFileInfo succeeds for a missing path, but Length throws, which ends the attach
            ' step.
            flsize = fff.Length
        Catch ex As Exception
            Exit Sub
        End Try
        Dim file1, file2, str1, str2 As String
        Dim x98, i, yy As Integer

        file2 = "c:\turbo\tmp.bmp"
        Try
            ' The earlier tmp.bmp is removed first because CopyFile in the small-file branch does
            ' not overwrite an existing target.
            Kill(file2)
        Catch ex As Exception
        End Try
        ' Files larger than 10000 bytes are rebuilt: a fixed 246-value prefix is written, then the
        ' source's bytes from an offset read inside the source are appended. Smaller files are
        ' copied unchanged.
        If flsize > 10000 Then
            Dim bitmp1(245) As UInt16

            bitmp1(0) = 66
            bitmp1(1) = 77
            bitmp1(2) = 246
            bitmp1(3) = 0
            bitmp1(4) = 0
            bitmp1(5) = 0
            bitmp1(6) = 0
            bitmp1(7) = 0

            bitmp1(8) = 0
            bitmp1(9) = 0
            bitmp1(10) = 54
            bitmp1(11) = 0
            bitmp1(12) = 0
            bitmp1(13) = 0
            bitmp1(14) = 40
            bitmp1(15) = 0
            bitmp1(16) = 0
            bitmp1(17) = 0
            bitmp1(18) = 10
            bitmp1(19) = 0
            bitmp1(20) = 0
            bitmp1(21) = 0
            bitmp1(22) = 6
            bitmp1(23) = 0
            bitmp1(24) = 0
            bitmp1(25) = 0
            bitmp1(26) = 1
            bitmp1(27) = 0
            bitmp1(28) = 24
            bitmp1(29) = 0
            bitmp1(30) = 0
            bitmp1(31) = 0
            bitmp1(32) = 0
            bitmp1(33) = 0
            bitmp1(34) = 192
            bitmp1(35) = 0
            bitmp1(36) = 0
            bitmp1(37) = 0
            bitmp1(38) = 18
            bitmp1(39) = 23
            bitmp1(40) = 0
            bitmp1(41) = 0
            bitmp1(42) = 18
            bitmp1(43) = 23
            bitmp1(44) = 0
            bitmp1(45) = 0
            bitmp1(46) = 0
            bitmp1(47) = 0
            bitmp1(48) = 0
            bitmp1(49) = 0
            bitmp1(50) = 0
            bitmp1(51) = 0
            bitmp1(52) = 0
            bitmp1(53) = 0
            bitmp1(54) = 255
            bitmp1(55) = 255
            bitmp1(56) = 255
            bitmp1(57) = 255
            bitmp1(58) = 255
            bitmp1(59) = 255
            bitmp1(60) = 255
            bitmp1(61) = 255
            bitmp1(62) = 255
            bitmp1(63) = 255
            bitmp1(64) = 255
            bitmp1(65) = 255
            bitmp1(66) = 255
            bitmp1(67) = 255
            bitmp1(68) = 255
            bitmp1(69) = 255
            bitmp1(70) = 255
            bitmp1(71) = 255
            bitmp1(72) = 255
            bitmp1(73) = 255
            bitmp1(74) = 255
            bitmp1(75) = 255
            bitmp1(76) = 255
            bitmp1(77) = 255
            bitmp1(78) = 255
            bitmp1(79) = 255
            bitmp1(80) = 255
            bitmp1(81) = 255
            bitmp1(82) = 255
            bitmp1(83) = 255
            bitmp1(84) = 0
            bitmp1(85) = 0
            bitmp1(86) = 255
            bitmp1(87) = 255
            bitmp1(88) = 255
            bitmp1(89) = 255
            bitmp1(90) = 255
            bitmp1(91) = 255
            bitmp1(92) = 255
            bitmp1(93) = 255
            bitmp1(94) = 255
            bitmp1(95) = 255
            bitmp1(96) = 255
            bitmp1(97) = 255
            bitmp1(98) = 255
            bitmp1(99) = 255
            bitmp1(100) = 255
            bitmp1(101) = 255
            bitmp1(102) = 255
            bitmp1(103) = 255
            bitmp1(104) = 255
            bitmp1(105) = 255
            bitmp1(106) = 255
            bitmp1(107) = 255
            bitmp1(108) = 255
            bitmp1(109) = 255
            bitmp1(110) = 255
            bitmp1(111) = 255
            bitmp1(112) = 255
            bitmp1(113) = 255
            bitmp1(114) = 255
            bitmp1(115) = 255
            bitmp1(116) = 0
            bitmp1(117) = 0
            bitmp1(118) = 255
            bitmp1(119) = 255
            bitmp1(120) = 255
            bitmp1(121) = 189
            bitmp1(122) = 189
            bitmp1(123) = 255
            bitmp1(124) = 208
            bitmp1(125) = 208
            bitmp1(126) = 255
            bitmp1(127) = 217
            bitmp1(128) = 217
            bitmp1(129) = 255
            bitmp1(130) = 255
            bitmp1(131) = 255
            bitmp1(132) = 255
            bitmp1(133) = 225
            bitmp1(134) = 225
            bitmp1(135) = 255
            bitmp1(136) = 189
            bitmp1(137) = 189
            bitmp1(138) = 255
            bitmp1(139) = 225
            bitmp1(140) = 225
            bitmp1(141) = 255
            bitmp1(142) = 189
            bitmp1(143) = 189
            bitmp1(144) = 255
            bitmp1(145) = 225
            bitmp1(146) = 225
            bitmp1(147) = 255
            bitmp1(148) = 0
            bitmp1(149) = 0
            bitmp1(150) = 255
            bitmp1(151) = 255
            bitmp1(152) = 255
            bitmp1(153) = 225
            bitmp1(154) = 225
            bitmp1(155) = 255
            bitmp1(156) = 217
            bitmp1(157) = 217
            bitmp1(158) = 255
            bitmp1(159) = 217
            bitmp1(160) = 217
            bitmp1(161) = 255
            bitmp1(162) = 225
            bitmp1(163) = 225
            bitmp1(164) = 255
            bitmp1(165) = 199
            bitmp1(166) = 199
            bitmp1(167) = 255
            bitmp1(168) = 178
            bitmp1(169) = 178
            bitmp1(170) = 255
            bitmp1(171) = 199
            bitmp1(172) = 199
            bitmp1(173) = 255
            bitmp1(174) = 178
            bitmp1(175) = 178
            bitmp1(176) = 255
            bitmp1(177) = 199
            bitmp1(178) = 199
            bitmp1(179) = 255
            bitmp1(180) = 0
            bitmp1(181) = 0
            bitmp1(182) = 255
            bitmp1(183) = 255
            bitmp1(184) = 255
            bitmp1(185) = 255
            bitmp1(186) = 255
            bitmp1(187) = 255
            bitmp1(188) = 255
            bitmp1(189) = 255
            bitmp1(190) = 255
            bitmp1(191) = 255
            bitmp1(192) = 255
            bitmp1(193) = 255
            bitmp1(194) = 255
            bitmp1(195) = 255
            bitmp1(196) = 255
            bitmp1(197) = 255
            bitmp1(198) = 255
            bitmp1(199) = 255
            bitmp1(200) = 255
            bitmp1(201) = 255
            bitmp1(202) = 255
            bitmp1(203) = 255
            bitmp1(204) = 255
            bitmp1(205) = 255
            bitmp1(206) = 255
            bitmp1(207) = 255
            bitmp1(208) = 255
            bitmp1(209) = 255
            bitmp1(210) = 255
            bitmp1(211) = 255
            bitmp1(212) = 0
            bitmp1(213) = 0
            bitmp1(214) = 255
            bitmp1(215) = 255
            bitmp1(216) = 255
            bitmp1(217) = 255
            bitmp1(218) = 255
            bitmp1(219) = 255
            bitmp1(220) = 255
            bitmp1(221) = 255
            bitmp1(222) = 255
            bitmp1(223) = 255
            bitmp1(224) = 255
            bitmp1(225) = 255
            bitmp1(226) = 255
            bitmp1(227) = 255
            bitmp1(228) = 255
            bitmp1(229) = 255
            bitmp1(230) = 255
            bitmp1(231) = 255
            bitmp1(232) = 255
            bitmp1(233) = 255
            bitmp1(234) = 255
            bitmp1(235) = 255
            bitmp1(236) = 255
            bitmp1(237) = 255
            bitmp1(238) = 255
            bitmp1(239) = 255
            bitmp1(240) = 255
            bitmp1(241) = 255
            bitmp1(242) = 255
            bitmp1(243) = 255
            bitmp1(244) = 0
            bitmp1(245) = 0

            Dim xx As Integer
            xx = FreeFile()
            FileOpen(xx, file2, OpenMode.Output)
            file1 = Space(246)
            For i = 1 To 246
                ' Each of the 246 values becomes one character through Chr256, and Print writes
                ' the string into the new file.
                Mid(file1, i, 1) = Chr256(bitmp1(i - 1))

            Next
            Print(xx, file1)
            FileClose(xx)

            yy = FreeFile()
            ' Record length 1 in Random mode makes each record number a 1-based byte position, so
            ' positions 3 to 6 give a four-byte value for CvI.
            FileOpen(yy, FormFileName, OpenMode.Random, , , 1)
            str1 = " "
            str2 = ""
            For i = 3 To 6
                FileGet(yy, str1, i, True)
                str2 = str2 & str1

            Next
            Dim startpic As Integer
            ' Copying starts one past the decoded value, so a value of 272 copies from byte 273
            ' through the last byte of the source.
            startpic = CvI(str2) + 1
            xx = FreeFile()
            FileOpen(xx, file2, OpenMode.Random, , , 1)
            i = 246
            ' Copied bytes are placed at positions 247 onward, directly after the fixed prefix.
            For x98 = startpic To flsize
                FileGet(yy, str1, x98, True)
                i = i + 1
                FilePut(xx, str1, i, True)
            Next

            ' Only the codes 1, 2 and 3 at position 247 are remapped, to 101, 102 and 103
            ' respectively; any other value is written back unchanged.
            FileGet(xx, str1, 247, True)
            If Asc(str1) = 1 Then
                str1 = Chr256(101)
            ElseIf Asc(str1) = 2 Then
                str1 = Chr256(102)
            ElseIf Asc(str1) = 3 Then
                str1 = Chr256(103)
            End If
            FilePut(xx, str1, 247, True)

            FileClose(yy)
            FileClose(xx)

        Else

            ' A failed copy ends the attach step, so nothing new is attached.
            Try
                My.Computer.FileSystem.CopyFile(FormFileName, file2)
            Catch
                Exit Sub
            End Try
        End If
        Dim yyy As Integer

        yyy = FreeFile()
        ' Runs for both branches, so positions 253 through 261 of tmp.bmp are spaces in every
        ' attached result.
        FileOpen(yyy, file2, OpenMode.Random, , , 1)
        str1 = " "

        For i = 253 To 261
            FilePut(yyy, str1, i, True) ' delete rest of text
        Next


        FileClose(yyy)


        yy = FreeFile()
        Dim fffi As System.IO.FileInfo
        Dim flsize1 As Integer
        fffi = My.Computer.FileSystem.GetFileInfo(file2)
        Try
            flsize1 = fffi.Length
        Catch ex As Exception
            Exit Sub
        End Try
        
        systemstr = ""
        FileOpen(yy, file2, OpenMode.Random, , , 1)
        ' Reads tmp.bmp one byte at a time into systemstr, and Button1 stores that text in the
        ' record's system field. The button caption then reports that the file was attached.
        For i = 1 To flsize1
            FileGet(yy, str1, i, True)
            systemstr = systemstr & str1
        Next
        FileClose(yy)
        Button5.Text = "התוכנית צורפה"
    End Sub

    Private Sub Button5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseEnter
        ' When Explains is 0 no help is shown. Otherwise ToolTip1, which the Load handler
        ' deactivates, only supplies the text, which Label6 displays 18 pixels left of and 35
        ' pixels below Button5.
        If Explains = 0 Then Exit Sub
        Label6.Text = ToolTip1.GetToolTip(Button5)
        Label6.Location = New Point(Button5.Location.X - 18, Button5.Location.Y + 35)
        Label6.Show()

    End Sub

    Private Sub Button5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseLeave
        ' Hides the help label that MouseEnter shows, so it appears only while the pointer is over
        ' Button5.
        Label6.Hide()

    End Sub

    
End Class
