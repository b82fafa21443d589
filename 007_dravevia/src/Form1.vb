''' <summary>
''' The shop's main window: counts the programs of each kind in the scan folder, opens the top
''' program in flow in the editor of its type, and serves the members the other screens call.
''' </summary>
Public Class Form1
    Dim PathName As String
    Dim Version() As Byte = {4, 21}
    Dim BlinkCount As Integer, BlinkColor As Color
    Dim MSComm1 As New IO.Ports.SerialPort

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim FreeFl As Integer = FreeFile()
        ' The byte table, read from the key file as turbo06 reads it: records 54 to 309 hold 0 to 255.
        Try
            FileOpen(FreeFl, "c:\turbo007\turbo06.bmp", OpenMode.Random, , , 1)
            Dim chr = " "
            For j As Integer = 54 To 309
                FileGet(FreeFl, chr, j, True)
                Chr256(j - 54) = chr
                If Asc(chr) <> j - 54 Then
                    FileClose(FreeFl)
                    MsgBox("turbo06.bmp בעייה בקובץ")
                    End
                End If
            Next
            FileClose(FreeFl)
        Catch
            FileClose(FreeFl)
            MsgBox("turbo06.bmp חסר")
            End
        End Try
        VersionChr = Chr256(Version(0)) & Chr256(Version(1))
        VersionStr = Version(0) & "." & Version(1)

        PathName = Setting("PathName")
        If PathName = "" Then
            PathName = "c:\turbo\bmp"
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "PathName", PathName)
        End If
        TotoPrice = Val(Setting("TotoPrice"))
        Toto17Price = Val(Setting("Toto17Price"))
        LotoPrice = Val(Setting("LotoPrice"))
        Explains = Val(Setting("Explains"))
        InterNet = Val(Setting("InterNet"))
        AutoChangingScan = Val(Setting("AutoChangingScan"))
        ' Sound is on until the service screen turns it off.
        AudioSpk = Val(Setting("AudioSpk", "-1"))
        PortName = Setting("portName", "COM0")
        ' The internet exchange: its servers, account and this station, kept under the same key
        ' (a run or test points the servers at this machine).
        Ftp1Public = Setting("Ftp1Public") : Ftp2Plans = Setting("Ftp2Plans") : Ftp3Mails = Setting("Ftp3Mails")
        Http1Public = Setting("Http1Public") : Http2Plans = Setting("Http2Plans")
        User1 = Setting("User1") : Passw1 = Setting("Passw1") : Station = Setting("Station", "00000")
        ' Label36 tells that the internet is off (Form12, Form58).
        Label36.Visible = InterNet = 0
        If PortName <> "COM0" Then OpenPort()

        AddHandler Tmr1.Tick, AddressOf Tmr1_Tick
        AddHandler Tmr3.Tick, AddressOf Tmr3_Tick
        AddHandler Tmr4.Tick, AddressOf Tmr4_Tick
        AddHandler Tmr5.Tick, AddressOf Tmr5_Tick
        CountPrograms()
        Tmr4.Interval = 1000
        Tmr4.Start()
        Tmr1.Interval = 100
        Tmr1.Start()
        Tmr5.Interval = 60000
        Tmr5.Start()
    End Sub

    Private Function Setting(ByVal Name As String, Optional ByVal Unset As String = "") As String
        Return My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", Name, Unset)
    End Function

    ''' <summary>The names of the files PathName\&lt;kind&gt;N.bmp.</summary>
    Private Function Files(ByVal Kind As String) As List(Of String)
        Files = New List(Of String)
        Dim Name As String = Dir(PathName & "\" & Kind & "*.bmp")
        Do While Name <> ""
            Files.Add(Name)
            Name = Dir()
        Loop
    End Function

    Private Sub CountPrograms()
        PlansInFlow = Files("bmp").Count
        Button8.Text = "(" & Mid(Str(PlansInFlow), 2) & ") תוכניות בזרימה"
        Button15.Text = "(" & Mid(Str(Files("don").Count), 2) & ") תוכניות שבוצעו"
        Button17.Text = "(" & Mid(Str(Files("svd").Count), 2) & ") תוכניות שמורות"
        Button3.Text = "(" & Mid(Str(Files("tot").Count), 2) & ") תוכניות לטוטו"
        Button29.Text = "(" & Mid(Str(Files("int").Count), 2) & ") אינטרנט-שלח/קבל"
    End Sub

    ''' <summary>Gives the file of the top program in flow, the bmp file of the lowest number.</summary>
    Public Sub ThisBmpFile(ByRef BmpFile As String)
        Dim Top As String = Files("bmp").OrderBy(Function(Name) Val(Mid(Name, 4))).FirstOrDefault()
        BmpFile = IIf(Top Is Nothing, "", PathName & "\" & Top)
    End Sub

    ''' <summary>Opens the top program in flow in the editor of its type, the byte after the image.</summary>
    Private Sub OpenTop()
        Dim BmpFile As String = ""
        ThisBmpFile(BmpFile)
        ' The program in the editor, which the screens read and send (Form17, Form47, comments).
        FormFileName = BmpFile
        ' The systems buttons that the Lotto editor hides come back for the next program.
        Button39.Visible = True : Button41.Visible = True : Button42.Visible = True : Button43.Visible = True
        If BmpFile = "" Then Exit Sub
        Dim FreeFl As Integer = FreeFile()
        Dim Type As Integer
        Try
            FileOpen(FreeFl, BmpFile, OpenMode.Random, , , 1)
            Dim chr = " "
            FileGet(FreeFl, chr, RecordAt(FreeFl) + 1, True)
            Type = Asc(chr) Mod 100
        Catch
        End Try
        FileClose(FreeFl)
        Dim Editor As Form = EditorOf(Type)
        If Editor Is Nothing Then Exit Sub
        If Editor.Visible Then Editor.Close() : Editor = EditorOf(Type)
        Editor.Show()
        ' The program just read is refreshed: the Lotto editor offers its printing in place of its
        ' refresh button, until a change (its MouseClicked) turns them back.
        If Editor Is Form35 Then Form35.Button2.Visible = False : Form35.Button5.Visible = True : Form35.Button6.Visible = True : Form35.Button7.Visible = True
    End Sub

    Private Function EditorOf(ByVal Type As Integer) As Form
        Select Case Type
            Case 1 : Return Form7
            Case 2, 5 : Return Form58
            Case 4 : Return Form33
            Case 16 : Return Form35
            Case 3, 17 : Return Form9
        End Select
        Return Nothing
    End Function

    ' A list screen changed the flow: count again and open the new top program.
    ' The service screen stops Tmr4 before it asks for this refresh, so new scans are watched for
    ' again afterwards.
    Private Sub Tmr1_Tick(ByVal sender As Object, ByVal e As EventArgs)
        Tmr1.Stop()
        CountPrograms()
        OpenTop()
        Tmr4.Start()
    End Sub

    ' A button pressed with nothing to act on blinks: ItemToBlink names it, "F2B3" is Form2's
    ' Button3 and "CommentsB1" the comments screen's Button1.
    Private Sub Tmr3_Tick(ByVal sender As Object, ByVal e As EventArgs)
        Dim Screen As Form = Nothing, Item As Control = Nothing
        Dim B As Integer = InStrRev(ItemToBlink, "B")
        If Mid(ItemToBlink, 1, 8) = "Comments" Then
            Screen = comments
        Else
            For Each f As Form In Application.OpenForms
                If f.Name = "Form" & Mid(ItemToBlink, 2, B - 2) Then Screen = f
            Next
        End If
        If Screen IsNot Nothing Then
            Dim Found() As Control = Screen.Controls.Find("Button" & Mid(ItemToBlink, B + 1), True)
            If Found.Length > 0 Then Item = Found(0)
        End If
        If BlinkCount = 0 And Item IsNot Nothing Then BlinkColor = Item.BackColor
        BlinkCount += 1
        If Item Is Nothing Or BlinkCount > 6 Then
            If Item IsNot Nothing Then Item.BackColor = BlinkColor
            Tmr3.Stop()
            BlinkCount = 0
            NoOfBlink = 0
            Exit Sub
        End If
        NoOfBlink = 2 - BlinkCount Mod 2
        Item.BackColor = IIf(NoOfBlink = 1, Color.Yellow, BlinkColor)
    End Sub

    ' turbo06 creates c:\turbo\NewBmp after each scan.
    Private Sub Tmr4_Tick(ByVal sender As Object, ByVal e As EventArgs)
        If Not IO.File.Exists("c:\turbo\NewBmp") Then Exit Sub
        Try
            Kill("c:\turbo\NewBmp")
        Catch
        End Try
        Tmr1.Interval = 100
        Tmr1.Start()
    End Sub

    Private Sub Tmr5_Tick(ByVal sender As Object, ByVal e As EventArgs)
        If InterNet <> 0 Then LookInInternet2()
    End Sub

    ''' <summary>Clears the details of the current program.</summary>
    Public Sub clear()
        Label22.Text = ""
        Label31.Text = ""
        Label33.Text = ""
        Label34.Text = ""
    End Sub

    ''' <summary>A slip editor closed: its details go and the counts are read again.</summary>
    Public Sub DeleteForm()
        clear()
        CountPrograms()
    End Sub

    Public Sub MinimizeForms()
        For Each f As Form In Application.OpenForms
            f.WindowState = FormWindowState.Minimized
        Next
    End Sub

    ''' <summary>Closes the list screens, so that only the main window, the service screen and the editor stay.</summary>
    Public Sub CloseForms()
        For Each f As Form In New Form() {Form2, Form4, Form5, Form26, Form17, Form3, messages, comments}
            If f.Visible Then f.Close()
        Next
    End Sub

    Public Sub TopMost12True()
        Form12.TopMost = True
    End Sub

    Public Sub TopMost12False()
        Form12.TopMost = False
    End Sub

    Public Sub Gong()
        Beep()
    End Sub

    ''' <summary>Plays C:\turbo007\&lt;n&gt;.wav when the sound is on.</summary>
    Public Sub AudioMessage(ByVal AudioNo As Integer)
        If AudioSpk = 0 Then Exit Sub
        Try
            My.Computer.Audio.Play("C:\turbo007\" & Mid(Str(AudioNo), 2) & ".wav")
        Catch
        End Try
    End Sub

    ''' <summary>Ends the sending of programs: the cancel button goes and the list buttons come back.</summary>
    Public Sub EndEGU()
        FirstTime = 0 : send = 0
        Button10.Visible = False
        Button8.Enabled = True
    End Sub

    ''' <summary>
    ''' Reads the week's Winner Line programme (Form55's Button9, Form58's load, programme and
    ''' internet buttons): downloads the programme list, from the registry value ProgrammListUrl
    ''' as turbo06's BringTochniaNumber (unset: the published list), to
    ''' c:\turbo007\RPMProgrammList_1.json; Form55's RefreshFiles downloads each day's line file
    ''' that the list names, from the list's folder, to LineFile-N.json and reads it into TochniaW2,
    ''' and Lines2 takes the prices of 1, X and 2 (fields 5 to 7). A failed download throws to
    ''' the caller, which empties the tables.
    ''' </summary>
    Public Sub Read7wPrograms()
        Dim ListUrl As String = Setting("ProgrammListUrl")
        If ListUrl = "" Then ListUrl = "https://affiliates-xml.winner.co.il/xmls/RPMProgrammList_1.json"
        My.Computer.Network.DownloadFile(ListUrl, "c:\turbo007\RPMProgrammList_1.json", "", "", False, 100000, True)
        ReDim TochniaW2(6, 360, 16)
        ReDim Lines2(6, 360, 3)
        Form55.RefreshFiles(Mid(ListUrl, 1, InStrRev(ListUrl, "/")))
        For Day As Integer = 0 To 6
            For Game As Integer = 1 To 360
                For Sign As Integer = 1 To 3
                    Lines2(Day, Game, Sign) = Val(TochniaW2(Day, Game, 4 + Sign))
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' Looks on the plans server (Ftp2Plans, names of 14 characters a line, the station first) for
    ''' programs sent to this station: their number is LastPlanInInternet, and Button29 turns cyan.
    ''' </summary>
    Public Sub LookInInternet2()
        If InterNet = 0 Then Exit Sub
        Try
            Label41.Visible = True
            Application.DoEvents()
            Dim request As Net.FtpWebRequest = Net.WebRequest.Create(Ftp2Plans)
            request.Credentials = New Net.NetworkCredential(User1, Passw1)
            request.Method = Net.WebRequestMethods.Ftp.ListDirectory
            Dim response As Net.WebResponse = request.GetResponse
            Dim listdir As String = New IO.StreamReader(response.GetResponseStream).ReadToEnd
            response.Close()
            LastPlanInInternet = 0
            For jj As Integer = 1 To Len(listdir) - 15 Step 16
                If Mid(listdir, jj, 5) = Station Then LastPlanInInternet += 1
            Next
        Catch
        End Try
        Label41.Visible = False
        If LastPlanInInternet <> 0 Or PlaneFromInternet <> 0 Then
            Button29.BackColor = Color.Cyan
        Else
            Button29.BackColor = Color.FromArgb(210, 210, 240)
        End If
    End Sub

    ''' <summary>
    ''' Colours the game buttons of the Winner editor that the day's programme holds open: Form55's
    ''' ShowFile fills the numbers it lacks with closed ("100") rows.
    ''' </summary>
    Public Sub PaintTotoW2Buttons()
        If Not Form58.Visible Then Exit Sub
        For Each c As Control In Form58.Controls
            Dim Game As Integer = Val(c.Text)
            If TypeOf c Is Button And Game >= 1 And Game <= 360 And c.Text = CStr(Game) Then
                If TochniaW2(WinnerDay - 1, Game, 2) <> "" And TochniaW2(WinnerDay - 1, Game, 16) <> "100" Then
                    c.BackColor = Color.LightGreen
                Else
                    CType(c, Button).UseVisualStyleBackColor = True
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Prints the base program of the Lotto editor (Form35's Button6) on plain paper: the game and
    ''' the base numbers, and the form with its boxes and the program's marks.
    ''' </summary>
    Public Sub TurBasisLoto2()
        PrintPage(Sub(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)
                      Dim Title As String = LotoGame() & "   בסיס:"
                      For Each n As Integer In LotoNumbers(11)
                          Title = Title & Str(n)
                      Next
                      e.Graphics.DrawString(Title, New Font("Arial", 12, FontStyle.Bold), Brushes.Black, e.MarginBounds.Location)
                      DrawLotoForm(e.Graphics, Rectangle.FromLTRB(e.MarginBounds.Left, e.MarginBounds.Top + 30, e.MarginBounds.Right, e.MarginBounds.Bottom), Color.Black, True)
                  End Sub)
    End Sub

    ''' <summary>
    ''' Prints one Pais form of the program (Form35's Button5, behind the expiry check): only the
    ''' marks, where the form's boxes are, for the boxes are printed on the Pais form itself.
    ''' </summary>
    Public Sub PrintPais2()
        PrintPage(Sub(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) DrawLotoForm(e.Graphics, e.MarginBounds, Color.Black, False))
    End Sub

    ''' <summary>
    ''' The printing adjustment (Form35's Button7, beside Form36): PictureBox2 shows the form as it
    ''' prints, its marks in the colour LotoRed, LotoGreen, LotoBlue.
    ''' </summary>
    Public Sub FillFormToPrint()
        Dim Page As New Bitmap(PictureBox2.Width, PictureBox2.Height)
        Using g As Graphics = Graphics.FromImage(Page)
            g.Clear(Color.White)
            DrawLotoForm(g, New Rectangle(0, 0, Page.Width, Page.Height), Color.FromArgb(LotoRed, LotoGreen, LotoBlue), True)
        End Using
        PictureBox2.Image = Page
        PictureBox2.Visible = True
        ' In front of the labels and buttons that share its place.
        PictureBox2.BringToFront()
    End Sub

    ''' <summary>
    ''' Checks a result entered or drawn on Form51 (Marks: the winning numbers, Chr256(n) each)
    ''' against the program in the Lotto editor: DataGridView1 lists its base numbers, fixed where
    ''' the placing columns mark them too, and which were drawn; DataGridView2 the counts.
    ''' </summary>
    Public Sub CheckLoto777KenoForm(ByVal Marks As String)
        Dim Numbers As DataGridView = Form51.DataGridView1, Totals As DataGridView = Form51.DataGridView2
        Dim Hits, FixedHits As Integer
        Numbers.Rows.Clear()
        Numbers.Columns.Clear()
        Numbers.Columns.Add("Number", "מספר")
        Numbers.Columns.Add("Fixed", "קבוע")
        Numbers.Columns.Add("Drawn", "זכה")
        Dim Fixed As List(Of Integer) = LotoNumbers(21)
        For Each n As Integer In LotoNumbers(11)
            Dim Row As Integer = Numbers.Rows.Add(n, IIf(Fixed.Contains(n), "V", ""), "")
            If InStr(Marks, Chr256(n)) <> 0 Then
                Hits += 1
                If Fixed.Contains(n) Then FixedHits += 1
                Numbers.Rows(Row).Cells(2).Value = "V"
                Numbers.Rows(Row).DefaultCellStyle.BackColor = Color.LightGreen
            End If
        Next
        Totals.Rows.Clear()
        Totals.Columns.Clear()
        Totals.Columns.Add("Item", "")
        Totals.Columns.Add("Count", "")
        Totals.Rows.Add("מספרים זוכים", Len(Marks))
        Totals.Rows.Add("מספרים בתוכנית", LotoNumbers(11).Count)
        Totals.Rows.Add("פגיעות", Hits)
        Totals.Rows.Add("פגיעות בקבועים", FixedHits)
        Numbers.Visible = True
        Totals.Visible = True
    End Sub

    ''' <summary>
    ''' The numbers 1 to 70 that the program marks in rows 2 to 8 of the ten columns from First
    ''' (11 the base, 21 the placing).
    ''' </summary>
    Private Function LotoNumbers(ByVal First As Integer) As List(Of Integer)
        LotoNumbers = New List(Of Integer)
        For y As Integer = 2 To 8
            For x As Integer = First To First + 9
                If XYmarks(x, y) Then LotoNumbers.Add((y - 2) * 10 + x - First + 1)
            Next
        Next
    End Function

    ''' <summary>The game that row 1 of the program marks, as Form35 names it.</summary>
    Friend Function LotoGame() As String
        LotoGame = ""
        If XYmarks(8, 1) Or XYmarks(9, 1) Or XYmarks(10, 1) Or XYmarks(11, 1) Then LotoGame = "קינו"
        If XYmarks(16, 1) Or XYmarks(17, 1) Then LotoGame = "777"
        If XYmarks(22, 1) Then LotoGame = "דאבל לוטו"
        If XYmarks(27, 1) Then LotoGame = "לוטו"
    End Function

    ''' <summary>
    ''' Draws the Lotto form into Area: each check box that Form35 shows, where the editor places it
    ''' (row and column as Form35 maps them, 32 a row), filled with Ink where the program marks it,
    ''' outlined when Boxes.
    ''' </summary>
    Private Sub DrawLotoForm(ByVal g As Graphics, ByVal Area As Rectangle, ByVal Ink As Color, ByVal Boxes As Boolean)
        Dim Scale As Single = Math.Min(Area.Width / Form35.ClientSize.Width, Area.Height / Form35.ClientSize.Height)
        Dim Line As Integer = 1, Scan As Integer = 0
        For Each ctl As Control In Form35.Controls
            If ctl.GetType Is GetType(checkboxC) Then
                Scan += 1
                If Scan > 32 Then Line += 1 : Scan = 1
                If Not ctl.Visible Then Continue For
                Dim Box As New RectangleF(Area.X + ctl.Left * Scale, Area.Y + ctl.Top * Scale, 12 * Scale, 12 * Scale)
                If XYmarks(Scan, Line) Then g.FillRectangle(New SolidBrush(Ink), Box)
                If Boxes Then g.DrawRectangle(Pens.Gray, Box.X, Box.Y, Box.Width, Box.Height)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Prints one page that Draw draws. Stand-in for the printer, which this machine lacks (and
    ''' Mono's PrintDocument will not print without one): the page is drawn, as a PrintDocument
    ''' would hand it to Draw, on a white Letter page of 850 by 1100 pixels (a pixel per hundredth
    ''' of an inch, margins of 100) and kept as c:\turbo\print.png, where it can be looked at.
    ''' </summary>
    Private Sub PrintPage(ByVal Draw As System.Drawing.Printing.PrintPageEventHandler)
        Dim Page As New Bitmap(850, 1100)
        Using g As Graphics = Graphics.FromImage(Page)
            g.Clear(Color.White)
            Draw(Me, New System.Drawing.Printing.PrintPageEventArgs(g, New Rectangle(100, 100, 650, 900), New Rectangle(0, 0, 850, 1100), Nothing))
        End Using
        Page.Save("c:\turbo\print.png", Imaging.ImageFormat.Png)
    End Sub

    ''' <summary>Lists the ports on the service screen; COM0 is working off-line.</summary>
    Public Sub BringComList()
        Form12.ListBox1.Items.Clear()
        Form12.ListBox1.Items.Add("COM0")
        Form12.ListBox1.Items.AddRange(IO.Ports.SerialPort.GetPortNames())
        Form12.ListBox1.Visible = True
    End Sub

    ''' <summary>Looks for the device: the first port that opens is kept, else COM0.</summary>
    Public Sub LookForComPort()
        For Each Name As String In IO.Ports.SerialPort.GetPortNames()
            PortName = Name
            OpenPort()
            If MSComm1.IsOpen Then Exit For
        Next
        If Not MSComm1.IsOpen Then PortName = "COM0"
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "portName", PortName)
        Form12.Button3.Text = PortName + " : יציאת תקשורת"
    End Sub

    ''' <summary>Opens the device's port PortName: ON-LINE with the port's name, else OFF-LINE.</summary>
    Public Sub OpenPort()
        Try
            If MSComm1.IsOpen Then MSComm1.Close()
            MSComm1.PortName = PortName
            MSComm1.Open()
            Label28.Text = "ON-LINE"
            Label27.Text = PortName
        Catch
            Label28.Text = "OFF-LINE"
            Label27.Text = ""
        End Try
        If Form12.Visible Then Form12.Label27.Text = Label27.Text : Form12.Label28.Text = Label28.Text
    End Sub

    ''' <summary>Imports a program from a file the user picks: it joins the flow after the last one.</summary>
    Public Sub InPort()
        Dim Dialog As New OpenFileDialog With {.Title = "ייבוא תוכנית", .Filter = "*.bmp|*.bmp"}
        If Dialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim Last As Integer = Files("bmp").Select(Function(Name) CInt(Val(Mid(Name, 4)))).Concat({50000}).Max()
        FileCopy(Dialog.FileName, PathName & "\bmp" & Mid(Str(Last + 1), 2) & ".bmp")
        Tmr1.Interval = 100
        Tmr1.Start()
    End Sub

    ''' <summary>Exports the program in the editor to a file the user picks.</summary>
    Public Sub ExPort()
        If FormFileName = "" Then Gong() : Exit Sub
        Dim Dialog As New SaveFileDialog With {.Title = "ייצוא תוכנית", .Filter = "*.bmp|*.bmp"}
        If Dialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        FileCopy(FormFileName, Dialog.FileName)
    End Sub

    Private Sub Button8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button8.Click
        Form2.Show()
    End Sub

    Private Sub Button15_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button15.Click
        Form4.Show()
    End Sub

    Private Sub Button17_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button17.Click
        Form5.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        Form26.Show()
    End Sub

    Private Sub Button29_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button29.Click
        Form17.Show()
    End Sub

    Private Sub Button33_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button33.Click
        messages.Show()
    End Sub

    Private Sub Button9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button9.Click
        Form3.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Form12.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        comments.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click
        Form10.Show()
    End Sub

    Private Sub Button39_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button39.Click
        FillTotoTables()
        Form39.Show()
    End Sub

    Private Sub Button41_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button41.Click
        Form40.Show()
    End Sub

    Private Sub Button42_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button42.Click
        FillTotoTables()
        Form47.Show()
    End Sub

    Private Sub Button43_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button43.Click
        Form48.Show()
    End Sub

    Private Sub Button10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button10.Click
        EndEGU()
    End Sub
End Class
