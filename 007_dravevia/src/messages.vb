' Shows messages stored as binary record files: it fetches new ones from a server, keeps them in
' c:\turbo\messages and lists them in a grid. On load, the form reads an optional local id,
' fetches the FTP directory listing and downloads over HTTP each addressed file not yet held
' locally. Unless a file carries the fixed shared key, it then deletes that file from the FTP site
' and adds a red row for it, and afterwards adds a row for each file that was already local. Both
' loops share row1 as the next grid row and message1 as the record buffer. Clicking a row rereads
' its file by the name kept in the hidden fourth column.
Imports Microsoft.VisualBasic.FileIO
Imports System.Net
Imports System.IO

Public Class messages
    ''' <summary>
    ''' Layout of one message file. FileGet fills the fields in declaration order, so their order
    ''' and types must match the way the files were written.
    ''' </summary>
    Public Structure messagerecord
        Dim key As Integer
        Dim date1 As String
        Dim time1 As String
        Dim numstation As String
        Dim subject As String
        Dim content As String
        Dim picture As String
        Dim system As String
    End Structure
    ''' <summary>
    ''' Shared record buffer reused by both load loops and the click handler; each read overwrites
    ''' it.
    ''' </summary>
    Dim message1 As messagerecord
    ''' <summary>
    ''' Index of the next grid row to fill. It is only ever incremented, so both load loops and the
    ''' row striping rely on it matching the count of rows added so far.
    ''' </summary>
    Dim row1 As Integer = 0
    ''' <summary>
    ''' Sends an FTP DELE for the file named in serverUri and returns True once the server replies;
    ''' a non-ftp scheme returns False with no request. Errors from GetResponse are not caught here
    ''' and reach the caller, which catches them.
    ''' </summary>
    Function DeleteFileOnServer(ByVal serverUri As Uri) As Boolean
        ' The serverUri parameter should use the ftp:// scheme.
        ' It contains the name of the server file that is to be deleted.
        If serverUri.Scheme <> System.Uri.UriSchemeFtp Then
            Return False
        End If
        ' Get the object used to communicate with the server.
        Dim request As FtpWebRequest = WebRequest.Create(serverUri)

        request.Credentials = New NetworkCredential(User1, Passw1)

        request.Method = "DELE"

        Dim response As FtpWebResponse = request.GetResponse()
        Console.WriteLine("Delete status: {0}", response.StatusDescription)
        response.Close()
        Return True
    End Function


    Private Sub messages_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label4.Text = ""

        message1.subject = ""
        message1.content = ""
        message1.picture = ""
        message1.date1 = ""
        message1.time1 = ""
        message1.key = 0
        message1.system = ""
        message1.numstation = ""

        Dim AllList As String, NewList As String
        Dim allmessageKey As String
        Dim filenum As Integer
        Dim allmessages As Integer = 0
        Dim NewMessages As Integer = 0
        Dim NewMessagesKey As Integer = 0
        Dim newmeassageslength As Integer = 0
        Dim recordnumber2 As Integer, recordnumber As Integer = 0
        Dim messageID As String = ""
        Dim findnext As Boolean
        Dim allnewmessageslength As Integer = 0
        Dim allList2 As String = ""
        Dim MessageKey As String = ""
        Dim messlast As Integer = 0
        Dim i As Integer = 0
        Dim exists1 As Boolean
        Dim numberofold As Integer
        Dim texttodisplay As String = ""
        Dim datefordisplay1 As String = DateString
        Dim datefordisplay As String = Mid(datefordisplay1, 4, 2) & "-" + Mid(datefordisplay1, 1, 2) & "-" + Mid(datefordisplay1, 7, 4)
        Dim timefordisplay As String = TimeString
        Dim idnumber As String
        Dim idnumberexists As Boolean
        ' The local id is optional: if the file is missing or unreadable, texttodisplay stays
        ' empty.
        exists1 = System.IO.File.Exists("c:\turbo\idnum.txt")
        idnumber = "c:\turbo\idnum.txt"
        filenum = FreeFile()
        If exists1 = True Then
            Try
                FileOpen(filenum, idnumber, OpenMode.Input)
                Input(filenum, texttodisplay)
                FileClose(filenum)
            Catch ex As Exception
                FileClose(filenum)

            End Try
        End If
        ' A successful listing counts as being online: InterNet is set to 1, written to the
        ' current user's registry and shown on other forms. Any exception counts as offline.
        Try
            Form1.Label41.Visible = True

            Application.DoEvents()
            AllList = GetDirectoryListing(Ftp1Public)
            allmessages = Len(AllList)
            allList2 = AllList
            InterNet = 1
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "InterNet", InterNet)
            Form12.Button9.UseVisualStyleBackColor = True
            Form12.Button9.Text = "כעת עם גישה לאינטרנט"
            Form58.Button9.Text = "אינטרנט-כן"
            Form1.Label36.Visible = False
            Form1.Label41.Visible = False


        Catch ex As Exception
            Form1.Label41.Visible = False
            Label4.Text = "בדוק חיבור לאינטרנט"
            Form1.Gong()
            ' The failure counter grows only while it lies between 1 and InterNetMax - 1, so it
            ' stops at InterNetMax and a value of 0 is left alone.
            If InterNet > 0 And InterNet < InterNetMax Then
                InterNet = InterNet + 1
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "InterNet", InterNet)
            End If
            ' With no listing, the server loop below runs zero times.
            allmessages = 0
            allnewmessageslength = 0
        End Try
        ' Each listing entry is taken as a 19-character name plus a two-character line break, 21
        ' in all; three entries give 63 / 21 = 3.
        allnewmessageslength = allmessages / 21
        numberofold = 0
        NewList = ""
        ' Dir returns one local name per call and an empty string when done. A $ follows every
        ' name, the last included, so names A and B give A$B$, 40 characters, and 40 / 20 = 2 old
        ' messages.
        NewList = Dir("c:\turbo\messages\*.txt")
        allList2 = NewList
        Do Until NewList = ""
            NewList = Dir()
            allList2 = allList2 & "$" & NewList

        Loop
        ' NewList is built before any download, so files fetched below are not in it and the local
        ' loop does not list them a second time.
        NewList = allList2
        newmeassageslength = Len(NewList)
        NewMessages = newmeassageslength
        numberofold = NewMessages / 20
        DataGridView1.ColumnCount = 4
        DataGridView1.Columns(0).Width = 80
        DataGridView1.Columns(1).Width = 950
        ' Key and file name columns are hidden. Column 3 holds the file name that the click
        ' handler opens. Windows narrows a column given width 0 to its MinimumWidth; Mono throws.
        DataGridView1.Columns(2).Width = DataGridView1.Columns(2).MinimumWidth
        DataGridView1.Columns(3).Width = DataGridView1.Columns(3).MinimumWidth
        DataGridView1.Columns(0).Name = "תאריך"
        DataGridView1.Columns(1).Name = "נושא"
        DataGridView1.Columns(2).Name = "מס' הודעה"
        DataGridView1.Columns(3).Name = ""

        ' Nothing is shown when there are neither local files nor a server listing.
        If newmeassageslength = 0 And allmessages = 0 Then
        Else

            ' Walks the listing from its last entry back to its first. With 63 characters, i = 1
            ' starts at 63 - 20 = 43 (third name), i = 2 at 63 - 40 - 1 = 22 and i = 3 at 63 - 60
            ' - 2 = 1.
            For i = 1 To allnewmessageslength
                allList2 = Mid(AllList, allmessages - 20 * i - (i - 1), 19)
                MessageKey = ""
                ' The key is characters 8 to 15 of the file name.
                MessageKey = Mid(allList2, 8, 8)

                ' A file is taken when its key is the fixed value 14000001, when key characters 3
                ' to 7 equal Station, or when the key equals the local id read above.
                If MessageKey = "14000001" Or Mid(MessageKey, 3, 5) = Station Or MessageKey = texttodisplay Then

                    ' Names already held locally are skipped, so a server file is fetched only
                    ' while it is absent from the local folder.
                    findnext = NewList.Contains(allList2)
                    If findnext = True Then

                    Else
                        DataGridView1.Rows.Add()
                        ' Red marks a message not yet opened; the click handler turns it black.
                        DataGridView1.Rows.Item(row1).DefaultCellStyle.ForeColor = Color.Red
                        Dim downloaded As Boolean = False

                        Try
                            Form1.Label41.Visible = True

                            Application.DoEvents()
                            My.Computer.Network.DownloadFile(Http1Public & allList2, "c:\turbo\messages\" & allList2)
                            downloaded = True
                            Form1.Label41.Visible = False
                        Catch ex As Exception
                            Form1.Label41.Visible = False
                            Label4.Text = "תקלה בהורדה-בעיית אינטרנט"
                            Form1.Gong()

                        End Try
                        ' The file is removed from the FTP site only after a successful download
                        ' and never for the fixed key 14000001, which stays on the server.
                        If Not MessageKey = "14000001" And downloaded Then
                            Try
                                Form1.Label41.Visible = True

                                Application.DoEvents()
                                ' A False result is ignored and any exception is caught, so a
                                ' failed delete still leaves the downloaded copy in place.
                                Dim uriString As Uri = New Uri(Ftp1Public & allList2)

                                ' DeleteFileOnServer creates the Web request that
                                ' deletes the file from the FTP site.
                                If DeleteFileOnServer(uriString) = False Then

                                End If

                                Form1.Label41.Visible = False
                            Catch ex As Exception
                                Form1.Label41.Visible = False
                            End Try
                        End If
                        filenum = FreeFile()

                        Try
                            FileOpen(filenum, "c:\turbo\messages\" & allList2, OpenMode.Binary)

                            FileGet(filenum, message1)
                            FileClose(filenum)

                        Catch ex As Exception
                            FileClose(filenum)
                            ' On a read failure, the buffer is cleared so the row shows blanks,
                            ' and the unreadable local file is deleted; a failed delete is
                            ' ignored.
                            message1 = New messagerecord
                            Label4.Text = "שגיאת הורדה, נסה שוב מאוחר יותר"
                            Form1.Gong()
                            Try
                                Kill("c:\turbo\messages\" & allList2)
                            Catch ex1 As Exception
                            End Try

                        End Try
                        ' Odd rows get a blue background to stripe the grid.
                        If row1 Mod 2 <> 0 Then DataGridView1.Rows.Item(row1).DefaultCellStyle.BackColor = Color.SkyBlue
                        DataGridView1.Rows(row1).Cells(0).Value = message1.date1
                        DataGridView1.Rows(row1).Cells(1).Value = message1.subject
                        DataGridView1.Rows(row1).Cells(2).Value = message1.key
                        DataGridView1.Rows(row1).Cells(3).Value = allList2
                        ' The first row added fills the subject and content boxes, so the last
                        ' matching listing entry is shown first when any were downloaded.
                        If row1 = 0 Then
                            TextBox1.Text = message1.subject

                            TextBox2.Text = message1.content
                        End If
                        row1 = row1 + 1
                    End If
                End If
            Next
            ' Stops when no server row was added, no local files exist and no content is shown.
            ' Past this point at least one row exists, which the selection of row 0 below needs.
            If NewMessages = 0 And row1 = 0 And TextBox2.Text = "" Then
                Exit Sub
            End If
            For i = 1 To numberofold
                ' The row is added before the read, so a failed read still leaves a row and row1
                ' stays in step with the grid.
                DataGridView1.Rows.Add()

                allmessageKey = ""

                ' Same reverse walk in 20-character steps: for 40 characters, i = 1 starts at 40 -
                ' 19 = 21 (B) and i = 2 at 40 - 38 - 1 = 1 (A).
                allmessageKey = Mid(NewList, NewMessages - 19 * i - (i - 1), 19)

                filenum = FreeFile()

                Try
                    FileOpen(filenum, "c:\turbo\messages\" & allmessageKey, OpenMode.Binary)

                    FileGet(filenum, message1)
                    FileClose(filenum)

                Catch ex As Exception
                    FileClose(filenum)
                    message1 = New messagerecord
                    Label4.Text = "שגיאת הורדה, נסה שוב מאוחר יותר"
                    Form1.Gong()
                    Try
                        Kill("c:\turbo\messages\" & allmessageKey)
                    Catch ex1 As Exception

                    End Try

                End Try
                If row1 Mod 2 <> 0 Then DataGridView1.Rows.Item(row1).DefaultCellStyle.BackColor = Color.SkyBlue
                DataGridView1.Rows(row1).Cells(0).Value = message1.date1
                DataGridView1.Rows(row1).Cells(1).Value = message1.subject
                DataGridView1.Rows(row1).Cells(2).Value = message1.key
                DataGridView1.Rows(row1).Cells(3).Value = allmessageKey
                If row1 = 0 Then
                    TextBox2.Text = message1.content
                    TextBox1.Text = message1.subject

                End If
                row1 = row1 + 1
            Next
            DataGridView1.Rows(0).Cells(1).Selected = True
            ' Only in the online state is the message button on Form1 reset and LastNewMessages
            ' cleared.
            If InterNet = 1 Then
                Form1.Button33.Text = "הודעות מzenvator"
                LastNewMessages = 0
                Form1.Button33.ForeColor = Color.Black
                Form1.Button33.BackColor = Color.FromArgb(210, 210, 240)
            Else
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns the raw name-only listing of path as the server sends it. Request errors are not
    ''' caught here; the load handler catches them and treats them as being offline.
    ''' </summary>
    Private Function GetDirectoryListing(ByVal path As String) As String
        ' Create a request for the URL.    
        Dim request As FtpWebRequest =
        CType(WebRequest.Create(path), FtpWebRequest)
        ' If required by the server, set the credentials.
        request.Credentials = New NetworkCredential(User1, Passw1)

        ' Get a list of the files below the specified directory.
        request.Method = WebRequestMethods.Ftp.ListDirectory

        ' Get the response.
        Dim response As FtpWebResponse =
            CType(request.GetResponse, FtpWebResponse)

        ' Get the response stream into a reader.
        Dim reader As New StreamReader(response.GetResponseStream())

        ' Read the whole stream and return as a string.
        Dim listing As String = reader.ReadToEnd()
        reader.Close()
        response.Close()
        Return listing
    End Function


    Private Sub DataGridView1_CellCClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' A click on the header row has RowIndex -1 and is ignored.
        If e.RowIndex < 0 Then Exit Sub
        Dim filenum As Integer
        Dim allmessageKey As String = ""
        Dim numberofold As Integer = 0
        Dim row As Integer
        Dim selectkey As String = ""
        If DataGridView1.CurrentCell Is Nothing Then Exit Sub
        row = 0
        row = DataGridView1.CurrentCell.RowIndex
        DataGridView1.Rows.Item(row).Cells(0).Selected = True
        DataGridView1.Rows.Item(row).Cells(1).Selected = True

        ' The hidden fourth column holds the local file name stored when the row was added.
        selectkey = DataGridView1.Rows(row).Cells(3).Value

        allmessageKey = selectkey
        filenum = FreeFile()

        Try
            FileOpen(filenum, "c:\turbo\messages\" & allmessageKey, OpenMode.Binary)

            FileGet(filenum, message1)
            FileClose(filenum)

        Catch ex As Exception
            ' The unreadable local file is deleted and the error is shown; a failed delete is
            ' ignored.
            FileClose(filenum)
            Label4.Text = "שגיאת הורדה, נסה שוב מאוחר יותר"
            Form1.Gong()
            Try
                Kill("c:\turbo\messages\" & allmessageKey)
            Catch ex1 As Exception
            End Try

        End Try
        TextBox1.Text = message1.subject
        TextBox2.Text = message1.content
        ' Black marks the message as opened.
        DataGridView1.Rows.Item(row).DefaultCellStyle.ForeColor = Color.Black
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
