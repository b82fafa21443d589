' Edits a client's record in a fixed-length names file and writes the chosen client into a
' 165-character block stored inside a file whose path Form1 supplies. On load, the block is read
' from the offset stored in bytes 3 to 6 of that file. Its client number is then looked up in the
' names file: either the stored details are shown, or the first free record number is assigned.
' Saving checks the club number's check digit, writes the 92-character record back at the client's
' record number, rewrites the block and copies parts of it to Form1's labels. Both file handles
' are opened and closed inside each handler, while the block, its offset and the client number
' stay in form fields from load to save.
Imports System.Globalization

Public Class Form3
    ''' <summary>
    ''' FileSize holds the value read from bytes 3 to 6 of the block file; the 165-character block
    ''' begins at byte FileSize + 1, and both Load and Button1_Click rely on that position.
    ''' </summary>
    Dim FreeFl, FileSize, i, j, ByteNo, FreeFl2 As Integer
    ''' <summary>
    ''' InfFromFile is the 165-character block read in Load and written back at the same length by
    ''' Button1_Click; BmpFile is the path filled in by Form1.ThisBmpFile.
    ''' </summary>
    Dim PathName, FileName, BmpFile, dat1, dat4, InfFromFile, FileName2 As String
    ''' <summary>
    ''' ClientNo is a String holding a number; it is also the record number in the names file and is
    ''' converted implicitly wherever it is used as an Integer or a Boolean.
    ''' </summary>
    Dim rec, ClientNo, TotoClubNo As String
    '-----------------------------------
    Private Sub Form3_Closing(ByVal sender As Object, _
        ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles Me.Closing
        ' Load stops Tmr4, so restarting it here lets it run again once this form goes away,
        ' whether through Button1, Button2 or the window's own close box.
        Tmr4.Start()
    End Sub

    '-------------------move to next item with keybord "enter"
    Private Sub CheckKey1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            TextBox2.Select()
        End If
    End Sub
    Private Sub CheckKey2(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            TextBox3.Select()
        End If
    End Sub
    Private Sub CheckKey3(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            TextBox4.Select()
        End If
    End Sub
    Private Sub CheckKey4(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            TextBox5.Select()
        End If
    End Sub
    Private Sub CheckKey5(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            TextBox6.Select()
        End If
    End Sub
    Private Sub CheckKey6(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            Button1.Select()
        End If
    End Sub

    Private Sub Form3_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        'Add events handlers to capture keys.
        AddHandler TextBox1.KeyDown, New System.Windows.Forms.KeyEventHandler(AddressOf CheckKey1)
        AddHandler TextBox2.KeyDown, New System.Windows.Forms.KeyEventHandler(AddressOf CheckKey2)
        AddHandler TextBox3.KeyDown, New System.Windows.Forms.KeyEventHandler(AddressOf CheckKey3)
        AddHandler TextBox4.KeyDown, New System.Windows.Forms.KeyEventHandler(AddressOf CheckKey4)
        AddHandler TextBox5.KeyDown, New System.Windows.Forms.KeyEventHandler(AddressOf CheckKey5)
        AddHandler TextBox6.KeyDown, New System.Windows.Forms.KeyEventHandler(AddressOf CheckKey6)
        ' The native tooltip is turned off; the label MouseEnter handlers show the same tooltip
        ' text in Label10 instead.
        ToolTip1.Active = False
        Tmr4.Stop()
        ' Any failure to switch to the Hebrew keyboard layout is ignored, and the current layout
        ' stays.
        Try
            ' Set the input language to Hebrew
            Application.CurrentInputLanguage = _
                    InputLanguage.FromCulture(New CultureInfo("he-il"))
        Catch ex As Exception

        End Try
        BmpFile = ""
        Form1.ThisBmpFile(BmpFile)
        FreeFl = FreeFile()
        ' Record length 1 makes each record number a byte position, so FileGet with position n
        ' reads the single byte at n.
        FileOpen(FreeFl, BmpFile, OpenMode.Random, , , 1)
        dat1 = " "
        dat4 = ""
        ' Bytes 3 to 6 are collected into dat4 as four one-character strings and decoded by CvI,
        ' low byte first, into the block's offset.
        For j = 3 To 6
            FileGet(FreeFl, dat1, j, True)
            dat4 = dat4 & dat1
        Next j
        FileSize = CvI(dat4)
        ByteNo = FileSize
        InfFromFile = Space(165)
        ' Copies the 165 bytes right after the offset into InfFromFile one character at a time.
        For j = 1 To 165
            ByteNo = ByteNo + 1
            FileGet(FreeFl, dat1, ByteNo, True)
            Mid$(InfFromFile, j, 1) = dat1
        Next j
        ' Blanks positions 46-47 and 48-85, since Mid$ assignment without a length replaces only
        ' as many characters as the replacement has; the 48-85 area later carries status messages.
        Mid$(InfFromFile, 46) = Space(2)
        Mid$(InfFromFile, 48) = Space(38)
        '''''''''''''''''  get client number
        ClientNo = Val(Mid(InfFromFile, 7, 9))
        '''''''''''''''''''''''''   get client name and address from file 
        FileName2 = "c:\turbo\names.txt"
        FreeFl2 = FreeFile()   ' file handle
        '''  open the file for random access
        Do
            ' Retries without limit until the names file opens. Each failure waits while pumping
            ' messages, first letting the clock pass midnight, because DateAndTime.Timer counts
            ' seconds since midnight and near the end of the day would never reach the target.
            Try
                FileOpen(FreeFl2, FileName2, OpenMode.Random, , , 92)  ''''''  92 is record length
            Catch ex As Exception
                Application.DoEvents()
                While TimeOfDay > #11:59:55 PM#
                    Application.DoEvents()
                End While
                ' Timer + 1.5 is rounded to an Integer, so the wait lasts roughly one to two
                ' seconds.
                Dim oldseconds As Integer = DateAndTime.Timer + 1.5
                While DateAndTime.Timer <= oldseconds
                    Application.DoEvents()
                End While
                Continue Do
            End Try
            Exit Do
        Loop
        ''''''''''''''''''   ''''''''''''''''''''''''''''''''    move the record length Space characters
        ''''''''''''''''''   into the record as a starting point
        rec = Space(92)
        ''''''''''''''''''   get the record
        ''''''''''''''''''   ERROR if the record number is larger 
        ''''''''''''''''''   than the number of records in the file
        Label9.Text = ""
        ' A client number of zero, or a blank field that Val turns into 0, converts to False, so
        ' no lookup is made and a new number is assigned below.
        If ClientNo Then
            Try
                ' The client number is used directly as the record number; a read past the end of
                ' the file throws and lands in the Catch below.
                FileGet(FreeFl2, rec, ClientNo, True)
                ' A record belongs to this client only when its first four bytes encode the same
                ' number, so a slot with a different or blank header counts as missing.
                If CvS(ClientNo) = Mid(rec, 1, 4) Then
                    Label2.Text = Str(ClientNo)
                    TextBox1.Text = Trim(Mid(rec, 9, 20))
                    If TextBox1.Text = Space(20) Then
                        TextBox1.Text = ""
                    End If
                    ' Bytes 5 to 8 hold the club number as a binary integer; Str adds a leading
                    ' space for non-negative values, which Mid(...,2) strips, e.g. 513 gives "
                    ' 513" and then "513".
                    TextBox2.Text = Mid(Str(CvI(Mid(rec, 5, 4))), 2)
                    If Val(TextBox2.Text) = 0 Then
                        TextBox2.Text = ""
                    End If
                    TextBox3.Text = Mid(rec, 29, 24)
                    If TextBox3.Text = Space(24) Then
                        TextBox3.Text = ""
                    End If
                    TextBox4.Text = Trim(Mid(rec, 53, 16))
                    If TextBox4.Text = Space(16) Then
                        TextBox4.Text = ""
                    End If
                    TextBox5.Text = Mid(rec, 69, 8)
                    If TextBox5.Text = Space(8) Then
                        TextBox5.Text = ""
                    End If
                    TextBox6.Text = Trim(Mid(rec, 77, 16))
                    If TextBox6.Text = Space(16) Then
                        TextBox6.Text = ""
                    End If
                Else
                    Label9.Text = "מספר לקוח לא קיים, נקבע מספר חדש"
                    Form1.Gong()
                    ''''''''''''''''''''''''when customer number not  in the file all
                    '''''''''''''''''''''''''client details become blank
                    Mid(InfFromFile, 48) = "המספר מהטופס לא קיים, נקבע מספר חדש"
                    ' Zero sends control into the ClientNo = 0 branch below to pick a new number;
                    ' the message just written at position 48 stays in the block and is saved with
                    ' it.
                    ClientNo = 0
                End If

            Catch
                Label9.Text = "מספר לקוח לא קיים, נקבע מספר חדש"
                Form1.Gong()
                Mid(InfFromFile, 48) = "המספר מהטופס לא קיים, נקבע מספר חדש"
                ClientNo = 0
            End Try

        End If
        ' Closes and reopens the names file so the scan for a free slot starts from a fresh
        ' handle.
        If ClientNo = 0 Then
            FileClose(FreeFl2)
            FileName2 = "c:\turbo\names.txt"
            FreeFl2 = FreeFile()   ' file handle
            '''  open the file for random access
            Do
                Try
                    FileOpen(FreeFl2, FileName2, OpenMode.Random, , , 92)  ''''''  92 is record length
                Catch ex As Exception
                    Application.DoEvents()
                    While TimeOfDay > #11:59:55 PM#
                        Application.DoEvents()
                    End While
                    Dim oldseconds As Integer = DateAndTime.Timer + 1.5
                    While DateAndTime.Timer <= oldseconds
                        Application.DoEvents()
                    End While
                    Continue Do
                End Try
                Exit Do
            Loop
            ''''''''''''''''''   ''''''''''''''''''''''''''''''''    move the record length Space characters
            ''''''''''''''''''   into the record as a starting point
            rec = Space(92)
            ''''''''''''''''''   look for the first empty record
            i = 0
            ' The first record whose stored number differs from its position counts as free, e.g.
            ' if record 4 holds number 0, ClientNo becomes 4. Read errors on a record are skipped
            ' and the scan moves on; with no free slot the new number is one past the last record
            ' scanned.
            Do While Not EOF(FreeFl2)
                i = i + 1
                Try
                    FileGet(FreeFl2, rec, i, True)
                    If CvI(Mid(rec, 1, 4)) <> i Then
                        ClientNo = i
                        Exit Do
                    End If
                Catch
                End Try
            Loop
            ''''''''''''' If no empty record found 
            ''''''''''''' add one to the last client number
            If ClientNo = 0 Then ClientNo = i + 1
            ''''''''''''''''''    put the new client number into label2.text
            '''    and blank details for the rest
            Label2.Text = Str(ClientNo)
            TextBox1.Text = ""
            ' For a new client, only the club number carried in block positions 16 to 24 is kept,
            ' and only when nonzero; every other field starts empty.
            If Val(Mid(InfFromFile, 16, 9)) Then
                TextBox2.Text = Mid(Str(Val(Mid(InfFromFile, 16, 9))), 2)
            Else
                TextBox2.Text = ""
            End If
            TextBox3.Text = ""
            TextBox4.Text = ""
            TextBox5.Text = ""
            TextBox6.Text = ""
        End If
        ' Both files are closed here, so Button1_Click reopens them by path.
        FileClose(FreeFl2)
        FileClose(FreeFl)
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Reads four characters as a little-endian value from their character codes, e.g. codes 1, 2,
    ''' 0, 0 give 1 + 2*256 = 513. The fourth code must be below 128 for the result to fit in an
    ''' Integer.
    ''' </summary>
    Private Function CvI(ByRef dat4 As String) As Integer
        ''''''''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''Convert from String to Integer'''
        ''''''''''''''''''''''''''''''''''''''''''''''''''
        Dim i1, i2, i3, i4 As Integer
        i1 = Asc(Mid$(dat4, 1, 1))
        i2 = Asc(Mid$(dat4, 2, 1))
        i3 = Asc(Mid$(dat4, 3, 1))
        i4 = Asc(Mid$(dat4, 4, 1))
        CvI = i1 + 256 * i2 + 65536 * i3 + 16777216 * i4
    End Function
    ''' <summary>
    ''' Inverse of CvI: splits the value into base-256 digits by repeated integer division and joins
    ''' them lowest first through Chr256, e.g. 513 gives digits 1, 2, 0, 0.
    ''' </summary>
    Private Function CvS(ByVal int As Integer) As String
        ''''''''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''Convert from Long to String'''''
        ''''''''''''''''''''''''''''''''''''''''''''''''''
        Dim i1, i2, i3, i4 As Integer
        i4 = int \ 16777216
        int = int - i4 * 16777216
        i3 = int \ 65536
        int = int - i3 * 65536
        i2 = int \ 256
        int = int - i2 * 256
        i1 = int
        CvS = Chr256(i1) & Chr256(i2) & Chr256(i3) & Chr256(i4)
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ''''''''''''''''Check Toto Club number with calculatin'
        '''''''''''''''If good then continue
        Dim Clubtmp As String = Mid(Str(Val(TextBox2.Text)), 2)
        Dim Tmpp As Integer = 0
        Dim Tmp, d As Integer
        Dim test, text4, Test4 As String
        ' Check-digit test on the club number: moving left from the digit before the last, digits
        ' are alternately doubled and added plain, and a doubled value over 9 is replaced by the
        ' sum of its two digits. j is also decremented inside the loop, so each pass consumes a
        ' pair of digits.
        For j = Len(Clubtmp) - 1 To 1 Step -1
            Tmp = Val(Mid(Clubtmp, j, 1)) * 2
            If Tmp > 9 Then
                Tmp = Val(Mid(Str(Tmp), 2, 1)) + Val(Mid(Str(Tmp), 3, 1))
            End If
            Tmpp = Tmpp + Tmp
            If j > 1 Then
                j = j - 1
                Tmpp = Tmpp + Val(Mid(Clubtmp, j, 1))
            End If
        Next j
        ' The expected check digit is 10 minus the sum mod 10, with 10 becoming 0 by taking the
        ' last character of Str(d). E.g. "59": 5 doubled is 10, whose digits give 1, so d = 9 and
        ' it passes. A blank box becomes "0", skips the loop, gets test "0" and also passes.
        d = 10 - Tmpp Mod 10
        test = Mid(Str(d), Len(Str(d)), 1)
        If Mid(Clubtmp, Len(Clubtmp), 1) <> test Then
            Label9.Text = "מספר טוטוקלאב שגוי"
            TextBox2.Select()
            Form1.AudioMessage(&H132)
            Application.DoEvents()
            Exit Sub
        End If

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '''''''''''''''''''''''''Save data to file'''''''''''''''''
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        FileName2 = "c:\turbo\names.txt"
        FreeFl2 = FreeFile()   ' file handle
        '''  open the file for random access
        Do
            Try
                FileOpen(FreeFl2, FileName2, OpenMode.Random, , , 92)  ''''''  92 is record length
            Catch ex As Exception
                Application.DoEvents()
                While TimeOfDay > #11:59:55 PM#
                    Application.DoEvents()
                End While
                Dim oldseconds As Integer = DateAndTime.Timer + 1.5
                While DateAndTime.Timer <= oldseconds
                    Application.DoEvents()
                End While
                Continue Do
            End Try
            Exit Do
        Loop
        ''''''''''''''''''   ''''''''''''''''''''''''''''''''    move the record length Space characters
        ''''''''''''''''''   into the record as a starting point
        rec = Space(92)
        ' Builds the 92-character record, which is then written at position ClientNo: bytes 1-4
        ' hold the client number and bytes 5-8 the club number, both in CvS form, followed by the
        ' five text fields cut to their widths. The 20- and 16-wide fields are right-aligned and
        ' the 24- and 8-wide ones left-aligned.
        Mid$(rec, 1, 4) = CvS(ClientNo)
        Mid$(rec, 5, 4) = CvS(Val(TextBox2.Text))
        If Len(TextBox1.Text) > 20 Then
            Mid$(rec, 9, 20) = Mid(TextBox1.Text, 1, 20)
        Else
            Mid$(rec, 9, 20) = Space(20 - Len(TextBox1.Text)) & TextBox1.Text
        End If
        If Len(TextBox3.Text) > 24 Then
            Mid$(rec, 29, 24) = Mid(TextBox3.Text, 1, 24)
        Else
            Mid$(rec, 29, 24) = TextBox3.Text & Space(24 - Len(TextBox3.Text))
        End If
        If Len(TextBox4.Text) > 16 Then
            Mid$(rec, 53, 16) = Mid(TextBox4.Text, 1, 16)
        Else
            Mid$(rec, 53, 16) = Space(16 - Len(TextBox4.Text)) & TextBox4.Text
        End If
        If Len(TextBox5.Text) > 8 Then
            Mid$(rec, 69, 8) = Mid(TextBox5.Text, 1, 8)
        Else
            Mid$(rec, 69, 8) = TextBox5.Text & Space(8 - Len(TextBox5.Text))
        End If
        If Len(TextBox6.Text) > 16 Then
            Mid$(rec, 77, 16) = Mid(TextBox6.Text, 1, 16)
        Else
            Mid$(rec, 77, 16) = Space(16 - Len(TextBox6.Text)) & TextBox6.Text
        End If
        ''''''''''''''''''   put the record
        FilePut(FreeFl2, rec, ClientNo, True)

        FileClose(FreeFl2)
        ''''''''''''''''''''''''''''''''   END   save client name and address to file
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' saving to the file of Client number
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''''''        '''' open file and ready to record
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''
        FreeFl = FreeFile()
        FileOpen(FreeFl, BmpFile, OpenMode.Random, , , 1)
        'find the client number without leading zeros
        Test4 = Mid(Str(1000000000 + CvI(Mid(rec, 1, 4))), 3)
        ' At the first nonzero digit, block positions 7-15 get the number right-aligned with
        ' spaces, and Test4 gets twice as many leading spaces for display, e.g. for 513 six spaces
        ' go into the block and twelve into Test4. Setting j to 9 ends the loop.
        For j = 1 To 9
            If Mid(Test4, j, 1) <> "0" Then
                Mid$(InfFromFile, 7, 9) = Space(j - 1) & Mid(Test4, j)
                Test4 = Space(2 * (j - 1)) & Mid(Test4, j)
                j = 9
            End If
        Next j
        Test = Mid(Str(CvI(Mid(rec, 5, 4))), 2)
        If Len(Test) < 9 Then
            Test = Space(9 - Len(Test)) & Test
        End If
        ' A stored club number of 0 is written to the block as nine blanks.
        If Val(Test) = 0 Then  ''''''when reusing TotoNo from deleted clients
            Test = Space(9)
        End If
        Mid$(InfFromFile, 16, 9) = Test
        ' Name here is the form's own Name property; it is set to the client name and read back
        ' later as Me.Name in the summary line and on Form1.
        Name = Mid(rec, 9, 20)
        Mid$(InfFromFile, 26, 20) = Name
        If Test = Space(9) Then
            Test = Space(18)
        Else
            ' Applies the same doubling of leading spaces as Test4; a blank club number becomes 18
            ' spaces.
            For j = 1 To 9
                If Mid(Test, j, 1) <> " " Then
                    Test = Space(2 * (j - 1)) & Mid(Test, j)
                    j = 9
                End If
            Next j
        End If
        '''''''''''''''''''''''''''''''''''''''''''''''''''
        '''''''''''''save  client name not blanks
        Name = Mid(rec, 9, 20)
        ' Strips the leading spaces from the right-aligned name; an all-blank name stays as 20
        ' spaces.
        For j = 1 To 20
            If Mid(Name, j, 1) <> " " Then
                Name = Mid(Name, j)
                j = 20
            End If
        Next j
        ' A code-0 byte at block position 25 puts a fixed status message in the 48-85 area; code 1
        ' gives a blank marker in the summary line, and any other code gives a dash.
        If Mid(InfFromFile, 25, 1) = Chr256(0) Then
            Mid$(InfFromFile, 48) = "שידור ללא טוטוקלאב לבקשת הלקוח"
        End If
        If Mid(InfFromFile, 25, 1) = Chr256(1) Then
            text4 = " "
        Else
            text4 = "-"
        End If
        ''''''''''''''''''''''''''clear block as a start
        Mid$(InfFromFile, 86) = Space(80)
        ' Positions 86 to 165 are cleared and then filled with a summary line of number, club
        ' number, marker and name; Mid$ assignment stops at the end of the string, so anything
        ' past 80 characters is cut off.
        Mid$(InfFromFile, 86) = Space(3) & Test4 & Space(3) & Test & Space(1) & text4 &
                Space(2) & Me.Name

        ' Writes all 165 characters back at the same offset they were read from, leaving the rest
        ' of the file untouched.
        ByteNo = FileSize
        For j = 1 To 165
            ByteNo = ByteNo + 1
            FilePut(FreeFl, Mid(InfFromFile, j, 1), ByteNo, True)
        Next j
        FileClose(FreeFl)

        '''''''''''''''delete club number from screen
        If Mid(InfFromFile, 25, 1) = Chr256(0) Then
            Test = Space(9)
        End If
        ' Form1 receives the club number (blanked when byte 25 has code 0), the client number, the
        ' name and the status area 48-85, and its send-related buttons are enabled again.
        Form1.Label22.Text = Test
        Form1.Label31.Text = Test4
        Form1.Label33.Text = Me.Name
        Form1.Label34.Text = Mid(InfFromFile, 48, 38)
        Form1.Button8.Enabled = True  '''''''''' return the send button
        Form1.Button17.Enabled = True
        Form1.Button15.Enabled = True
        Form1.Button9.Enabled = True

        Me.Close()

    End Sub
    ''' <summary>
    ''' When Explains is 0 nothing is shown; otherwise the label's tooltip text appears in Label10,
    ''' placed 142 pixels left of and 25 below the label. Label3 and Label4 follow the same pattern,
    ''' and MouseLeave hides it.
    ''' </summary>
    Private Sub label1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseEnter
        If Explains = 0 Then
            Exit Sub
        End If
        Label10.Text = Me.ToolTip1.GetToolTip(Me.Label1)
        Label10.Location = New Point(Label1.Location.X - 142, Label1.Location.Y + 25)
        Label10.Show()
    End Sub
    Private Sub label1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseLeave
        Label10.Hide()
    End Sub
    Private Sub label3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseEnter
        If Explains = 0 Then
            Exit Sub
        End If
        Label10.Text = Me.ToolTip1.GetToolTip(Me.Label3)
        Label10.Location = New Point(Label3.Location.X - 142, Label3.Location.Y + 25)
        Label10.Show()
    End Sub
    Private Sub label3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseLeave
        Label10.Hide()
    End Sub
    Private Sub label4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.MouseEnter
        If Explains = 0 Then
            Exit Sub
        End If
        Label10.Text = Me.ToolTip1.GetToolTip(Me.Label4)
        Label10.Location = New Point(Label4.Location.X - 142, Label4.Location.Y + 25)
        Label10.Show()
    End Sub
    Private Sub label4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.MouseLeave
        Label10.Hide()
    End Sub
End Class
