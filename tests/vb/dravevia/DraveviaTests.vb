' 007_dravevia: the shop program. Its main window Form1 runs in this process, on programs that
' turbo06 made from scans (bmpN.bmp: the scan, then the record whose first byte is the type).
Imports dravevia
Imports Microsoft.Win32
Imports System.Diagnostics

Public Class DraveviaTests
    Const Bmp As String = "c:\turbo\bmp\"

    Shared Made As String
    ' The week's programme is asked of this machine, where no server answers.
    Const NoServer As String = "http://127.0.0.1:9/RPMProgrammList_1.json"

    ' Programs bmp50001 (grid, type 1), bmp50002 (coded, 16) and bmp50003 (winner, 5), made once
    ' by turbo06 from its start, in a new folder; PathName points at them. The main window stays
    ' from test to test, its other screens are closed.
    Friend Shared Function Programs() As Form1
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(s) Not TypeOf s Is Form1).ToArray()
            f.Close()
        Next
        If Made Is Nothing Then
            Made = Run.Folder("turbo06.bmp", "306.wav")
            Install("c:\turbo007\turbo06b.exe", "c:\turbo007\dravevia.exe")
            For Each s In {(1, "grid"), (2, "coded"), (3, "winner")}
                Page.Sample(s.Item2).Save(Bmp & "tmp5000" & s.Item1 & ".bmp")
            Next
            File.WriteAllText("c:\turbo\NewTmp", "")
            Run.Start("turbo06.exe", """c:\turbo\bmp""", 8000)
        End If
        Dim dir As String = Run.Folder("turbo06.bmp", "306.wav")
        For i As Integer = 1 To 3
            File.Copy(Path.Combine(Made, Bmp & "bmp5000" & i & ".bmp"), Bmp & "bmp5000" & i & ".bmp")
        Next
        Registry.SetValue("HKEY_CURRENT_USER\" & Key, "PathName", "c:\turbo\bmp")
        Registry.SetValue("HKEY_CURRENT_USER\" & Key, "ProgrammListUrl", NoServer)
        Return dravevia.My.MyProject.Forms.Form1
    End Function

    ' A copy of a program with another type byte (the byte after the image) and room for that
    ' type's longer record.
    Friend Shared Sub Retype(program As String, copy As String, type As Byte)
        Dim b As Byte() = File.ReadAllBytes(program).Concat(New Byte(9999) {}).ToArray()
        b(BitConverter.ToInt32(b, 2)) = type
        File.WriteAllBytes(copy, b)
    End Sub

    ' Lets the window's timers and events run for ms.
    Friend Shared Sub Pump(ms As Integer)
        Dim until As Date = Now.AddMilliseconds(ms)
        Do While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ' Clicks a button and lets what it starts run.
    Friend Shared Sub Press(button As Button, Optional ms As Integer = 300)
        button.PerformClick()
        Pump(ms)
    End Sub

    ' A click of the mouse as Windows gives it: a check box changes first, then MouseClick.
    Friend Shared Sub Click(c As Control)
        If TypeOf c Is CheckBox Then CType(c, CheckBox).Checked = Not CType(c, CheckBox).Checked
        GetType(Control).GetMethod("OnMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
        Pump(200)
    End Sub

    ' A click on a cell of a grid, as the mouse gives it: the cell turns current, then CellClick
    ' (or the event named, such as CellDoubleClick).
    Friend Shared Sub CellClick(grid As DataGridView, row As Integer, column As Integer, Optional happens As String = "CellClick")
        grid.CurrentCell = grid.Rows(row).Cells(column)
        GetType(DataGridView).GetMethod("On" & happens, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(column, row)})
    End Sub

    ' Whether the screen's list draws the text of cell (row, column), as on the screen: dark or red
    ' pixels in the cell.
    Friend Shared Function Drawn(screen As Form, row As Integer, column As Integer, Optional list As String = "DataGridView1") As Boolean
        Dim grid = screen.Controls.Find(list, True).OfType(Of DataGridView)().First()
        Dim shot As New Bitmap(grid.Width, grid.Height)
        grid.DrawToBitmap(shot, New Rectangle(Point.Empty, grid.Size))
        Dim cell As Rectangle = grid.GetCellDisplayRectangle(column, row, False)
        Return Enumerable.Range(cell.Left, cell.Width).Any(Function(x) Enumerable.Range(cell.Top, cell.Height).Any(Function(y) shot.GetPixel(x, y).GetBrightness() < 0.55))
    End Function

    Private Shared Function Shown(name As String) As Boolean
        Return Application.OpenForms.Cast(Of Form)().Any(Function(f) f.GetType().Name = name And f.Visible)
    End Function

    ' Clicks the buttons of a screen, each of which must open the named screen.
    Private Shared Sub Opens(screen As Form, ParamArray pairs As String())
        For i As Integer = 0 To pairs.Length - 1 Step 2
            Press(screen.Controls.Find(pairs(i), True).OfType(Of Button)().First())
            Assert.True(Shown(pairs(i + 1)), pairs(i) & " of " & screen.Name & " opens " & pairs(i + 1) & "; open: " & String.Join(",", Application.OpenForms.Cast(Of Form)().Select(Function(f) f.GetType().Name & f.Visible)))
        Next
    End Sub

    <Fact>
    Public Sub MainWindowCountsTheProgramsAndOpensEachScreen()
        Dim main As Form1 = Programs()
        File.Copy(Bmp & "bmp50003.bmp", Bmp & "don1.bmp")
        File.Copy(Bmp & "bmp50003.bmp", Bmp & "svd1.bmp")
        File.Copy(Bmp & "bmp50003.bmp", Bmp & "svd2.bmp")
        File.Copy(Bmp & "bmp50003.bmp", Bmp & "tot1.bmp")
        main.Show()
        File.WriteAllText("c:\turbo\NewBmp", "")
        Pump(1500)
        Assert.Equal("(3) תוכניות בזרימה", main.Button8.Text)
        Assert.Equal("(1) תוכניות שבוצעו", main.Button15.Text)
        Assert.Equal("(2) תוכניות שמורות", main.Button17.Text)
        Assert.Equal("(1) תוכניות לטוטו", main.Button3.Text)
        ' The top program, type 1, opens in Form7, whose systems are Form46.
        Assert.True(Shown("Form7"))
        Opens(dravevia.My.MyProject.Forms.Form7, "Button3", "Form46")
        Opens(main, "Button8", "Form2", "Button15", "Form4", "Button17", "Form5", "Button3", "Form26",
              "Button29", "Form17", "Button33", "messages", "Button9", "Form3", "Button2", "comments",
              "Button4", "Form10", "Button39", "Form39", "Button41", "Form40",
              "Button43", "Form48", "Button1", "Form12")
        Opens(dravevia.My.MyProject.Forms.Form12, "Button5", "Form31", "Button18", "Form24",
              "Button20", "Form53", "Button14", "form1")

        ' With the screens closed, turbo06's NewBmp after a scan opens the new top program in its editor.
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(s) s IsNot main).ToArray()
            f.Close()
        Next
        Retype(Bmp & "bmp50002.bmp", Bmp & "bmp50004.bmp", 17)
        Retype(Bmp & "bmp50003.bmp", Bmp & "bmp50005.bmp", 4)
        For Each editor In {(50002, "Form35"), (50003, "Form58"), (50004, "Form9"), (50005, "Form33")}
            File.Move(Bmp & "bmp" & (editor.Item1 - 1) & ".bmp", Bmp & "svd" & (editor.Item1 - 1) & ".bmp")
            File.WriteAllText("c:\turbo\NewBmp", "")
            Pump(1500)
            Assert.True(Shown(editor.Item2), editor.Item2)
            Assert.False(File.Exists("c:\turbo\NewBmp"))
            Dim editorForm As Form = Application.OpenForms.Cast(Of Form)().First(Function(f) f.GetType().Name = editor.Item2)
            Select Case editor.Item2
                Case "Form35" : Opens(editorForm, "Button8", "Form20", "Button9", "Form41", "Button10", "Form45")
                Case "Form58" : Opens(editorForm, "Button6", "Form55", "Button15", "Form38", "Button16", "Form43")
                Case "Form9" : Opens(editorForm, "Button3", "Form49")
            End Select
        Next
    End Sub
End Class

' The program lists of the main window: each moves, copies and deletes the files of its kind.
Public Class ListTests
    Const Bmp As String = "c:\turbo\bmp\"

    ' The list screen that a main window button opens, with the item of file number n selected
    ' (none without n). Form2 lists n as n - 50000, the others as 50000 - n.
    Private Shared Function List(main As Form1, button As Button, Optional n As Integer? = Nothing) As Form
        DraveviaTests.Press(button)
        Dim name As String = {"Form2", "Form4", "Form5", "Form26", "Form17"}(Array.IndexOf({main.Button8, main.Button15, main.Button17, main.Button3, main.Button29}, button))
        Dim screen As Form = Application.OpenForms.Cast(Of Form)().Last(Function(f) f.GetType().Name = name)
        Dim items As ListBox = screen.Controls("ListBox1")
        Dim sign As Integer = If(button Is main.Button8 Or button Is main.Button29, 1, -1)
        items.SelectedIndex = If(n Is Nothing, -1, Enumerable.Range(0, items.Items.Count).First(Function(i) 50000 + sign * Number(items.Items(i)) = n))
        Return screen
    End Function

    ' The number of a list line: all but its last 66 characters, the program's text.
    Private Shared Function Number(item As String) As Integer
        Return Val(Mid(item, 1, Len(item) - 66))
    End Function

    Private Shared Sub Press(screen As Form, button As String)
        DraveviaTests.Press(screen.Controls.Find(button, True).OfType(Of Button)().First(), 400)
    End Sub

    Private Shared Function Files(kind As String) As String()
        Return Directory.GetFiles(".", Bmp & kind & "*.bmp").Select(Function(f) Path.GetFileName(f).Substring(Bmp.Length)).OrderBy(Function(f) f).ToArray()
    End Function

    ' Form2, the programs in flow (bmp50001 to 50003, listed in that order).
    <Fact>
    Public Sub FlowMovesToTopCopiesAndMovesToSavedAndDeletes()
        Dim main As Form1 = DraveviaTests.Programs()
        main.Show()
        DraveviaTests.Pump(300)
        Press(List(main, main.Button8, 50003), "Button2")
        Assert.Equal({"bmp50000.bmp", "bmp50001.bmp", "bmp50002.bmp"}, Files("bmp"))
        Press(List(main, main.Button8, 50002), "Button5")
        Assert.Equal({"svd49999.bmp"}, Files("svd"))
        Press(List(main, main.Button8, 50002), "Button6")
        Assert.Equal({"svd49998.bmp", "svd49999.bmp"}, Files("svd"))
        Assert.Equal({"bmp50000.bmp", "bmp50001.bmp"}, Files("bmp"))
        Assert.Equal("(2) תוכניות בזרימה", main.Button8.Text)
        Assert.Equal("(2) תוכניות שמורות", main.Button17.Text)
        Press(List(main, main.Button8, 50001), "Button3")
        Assert.Equal({"bmp50000.bmp"}, Files("bmp"))
        Press(List(main, main.Button8), "Button4")
        Assert.Empty(Files("bmp"))
        Assert.Equal("(0) תוכניות בזרימה", main.Button8.Text)
    End Sub

    ' Dir gives the names in name order, as Windows does, whatever the folder's own order: Form2
    ' lists the top program first, and deleting that row deletes the program in the editor, whose
    ' place the next one takes. A number of two digits is read whole, though the program's text
    ' after it starts with a digit.
    <Fact>
    Public Sub FlowIsListedInNameOrderAndItsTopRowIsTheEditorsProgram()
        Dim main As Form1 = DraveviaTests.Programs()
        For n As Integer = 50004 To 50012
            File.Copy(Bmp & "bmp50001.bmp", Bmp & "bmp" & n & ".bmp")
        Next
        Dim program As Byte() = File.ReadAllBytes(Bmp & "bmp50012.bmp")
        program(BitConverter.ToInt32(program, 2) + 85) = AscW("7")
        File.WriteAllBytes(Bmp & "bmp50012.bmp", program)
        main.Show()
        File.WriteAllText("c:\turbo\NewBmp", "")
        DraveviaTests.Pump(1500)
        Assert.Equal(Bmp & "bmp50001.bmp", FormFileName)
        Dim screen As Form = List(main, main.Button8)
        Dim items As ListBox = screen.Controls("ListBox1")
        Assert.Equal(Enumerable.Range(1, 12), Enumerable.Range(0, 12).Select(Function(i) Number(items.Items(i))))
        items.SelectedIndex = 0
        Press(screen, "Button3")
        DraveviaTests.Pump(1000)
        Assert.False(File.Exists(Bmp & "bmp50001.bmp"))
        Assert.Equal(Bmp & "bmp50002.bmp", FormFileName)
        screen.Close()
        Press(List(main, main.Button8, 50012), "Button2")
        Assert.False(File.Exists(Bmp & "bmp50012.bmp"))
        Assert.True(File.Exists(Bmp & "bmp50001.bmp"))
    End Sub

    ' Form17, the programs received (int), copies or moves one to the top of the flow and deletes.
    <Fact>
    Public Sub ReceivedProgramsGoToTheFlowOrAway()
        Dim main As Form1 = DraveviaTests.Programs()
        main.Show()
        For Each f In Files("bmp")
            File.Move(Bmp & f, Bmp & "int" & f.Substring(3))
        Next
        Press(List(main, main.Button29, 50002), "Button5")
        Assert.Equal({"bmp50001.bmp"}, Files("bmp"))
        Assert.Equal(3, Files("int").Length)
        Press(List(main, main.Button29, 50002), "Button2")
        Assert.Equal({"bmp50000.bmp", "bmp50001.bmp"}, Files("bmp"))
        Assert.Equal({"int50001.bmp", "int50003.bmp"}, Files("int"))
        Press(List(main, main.Button29, 50001), "Button3")
        Assert.Equal({"int50003.bmp"}, Files("int"))
        Press(List(main, main.Button29), "Button4")
        Assert.Empty(Files("int"))
    End Sub

    ' A button pressed with nothing selected blinks (Form1's Tmr3) and changes no file.
    <Fact>
    Public Sub NothingSelectedBlinksTheButton()
        Dim main As Form1 = DraveviaTests.Programs()
        main.Show()
        Dim screen As Form = List(main, main.Button8)
        Press(screen, "Button3")
        Assert.Equal(3, Files("bmp").Length)
        Assert.NotEqual(0, NoOfBlink)
        DraveviaTests.Pump(1500)
        Assert.Equal(0, NoOfBlink)
        Assert.True(screen.Controls("Button3").Visible)
    End Sub

    ' Form4, the executed programs (don), and Form5, the saved ones (svd), copy to flow or saved
    ' and delete (their move buttons are hidden); Form26, those for the Toto site (tot, numbered
    ' below 0 too), moves and copies to flow and deletes.
    <Fact>
    Public Sub ExecutedSavedAndTotoProgramsGoBackToFlowOrAway()
        Dim main As Form1 = DraveviaTests.Programs()
        main.Show()
        For Each f In Files("bmp")
            File.Move(Bmp & f, Bmp & "don" & f.Substring(3))
        Next
        Press(List(main, main.Button15, 50001), "Button9")
        Assert.Equal({"bmp50001.bmp"}, Files("bmp"))
        Press(List(main, main.Button15, 50001), "Button5")
        Assert.Equal({"svd49999.bmp"}, Files("svd"))
        Press(List(main, main.Button15, 50002), "Button3")
        Assert.Equal({"don50001.bmp", "don50003.bmp"}, Files("don"))
        Press(List(main, main.Button15), "Button4")
        Assert.Empty(Files("don"))

        Press(List(main, main.Button17, 49999), "Button5")
        Assert.Equal({"bmp50000.bmp", "bmp50001.bmp"}, Files("bmp"))
        Press(List(main, main.Button17, 49999), "Button3")
        Assert.Empty(Files("svd"))

        File.Move(Bmp & "bmp50000.bmp", Bmp & "tot-3.bmp")
        File.Move(Bmp & "bmp50001.bmp", Bmp & "tot2.bmp")
        Press(List(main, main.Button3, -3), "Button2")
        Assert.Equal({"tot2.bmp"}, Files("tot"))
        Assert.Equal({"bmp50001.bmp"}, Files("bmp"))
        Press(List(main, main.Button3, 2), "Button5")
        Assert.Equal({"tot2.bmp"}, Files("tot"))
        Assert.Equal({"bmp50000.bmp", "bmp50001.bmp"}, Files("bmp"))
        Press(List(main, main.Button3), "Button4")
        Assert.Empty(Files("tot"))
    End Sub
End Class

' Form3, the customer details of the top program: c:\turbo\names.txt holds 92-byte records
' (number, club number, name, phone, street, house, city), the program's header the numbers.
Public Class CustomerTests
    Private Shared Function Details(main As Form1) As Form3
        DraveviaTests.Press(main.Button9)
        Return dravevia.My.MyProject.Forms.Form3
    End Function

    <Fact>
    Public Sub ClubNumberWithItsCheckDigitIsKeptAndReadBack()
        Dim main As Form1 = DraveviaTests.Programs()
        main.Show()
        Dim screen As Form3 = Details(main)
        screen.TextBox1.Text = "Cohen"
        screen.TextBox2.Text = "12345675"
        screen.Button1.PerformClick()
        Assert.Equal("מספר טוטוקלאב שגוי", screen.Label9.Text)
        Assert.Equal(0L, New FileInfo("c:\turbo\names.txt").Length)
        screen.TextBox2.Text = "12345674"
        screen.Button1.PerformClick()
        Dim rec As Byte() = File.ReadAllBytes("c:\turbo\names.txt")
        Assert.Equal(92, rec.Length)
        Assert.Equal(1, BitConverter.ToInt32(rec, 0))
        Assert.Equal(12345674, BitConverter.ToInt32(rec, 4))
        Assert.Equal("1", main.Label31.Text.Trim())
        screen = Details(main)
        Assert.Equal("Cohen", screen.TextBox1.Text)
        Assert.Equal("12345674", screen.TextBox2.Text)
    End Sub
End Class

' Form4's income, counters and the limit of saved programs, kept in the registry.
Public Class ExecutedSettingsTests
    <Fact>
    Public Sub IncomeCountersAndTheSavedLimitBetween5And50()
        Dim main As Form1 = DraveviaTests.Programs()
        main.Show()
        Registry.SetValue("HKEY_CURRENT_USER\" & Key, "TmpIn", "12345")
        Registry.SetValue("HKEY_CURRENT_USER\" & Key, "NoOffDonFiles", 7)
        Registry.SetValue("HKEY_CURRENT_USER\" & Key, "NoOffScnFiles", 9)
        DraveviaTests.Press(main.Button15)
        Dim screen As Form4 = dravevia.My.MyProject.Forms.Form4
        Assert.Equal("123.45", screen.Label11.Text)
        Assert.Equal(" 7", screen.Label7.Text)
        Assert.Equal(" 9", screen.Label5.Text)
        Assert.Equal("10 -הגבל ל", screen.Button6.Text)
        For Each limit In {("3", 5), ("80", 50), ("20", 20)}
            screen.Button6.PerformClick()
            screen.TextBox1.Text = limit.Item1
            screen.Button8.PerformClick()
            Assert.Equal(limit.Item2, Registry.GetValue("HKEY_CURRENT_USER\" & Key, "SvdLimit", Nothing))
        Next
        Assert.Equal("20 -הגבל ל", screen.Button6.Text)
    End Sub
End Class

' The internet exchange against servers on this machine: an FTP server (pyftpdlib, from Debian's
' python3-pyftpdlib) and an HTTP server over the same folder, as the registry names them.
Public Class InternetTests
    Implements IDisposable
    ReadOnly Servers As New List(Of Process)
    Friend ReadOnly Served As String = Path.Combine(Path.GetTempPath(), "served" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(Served)
        Dim ftp As Integer = FreePort(), http As Integer = FreePort()
        Servers.Add(Process.Start("/usr/bin/python3", "-m pyftpdlib -i 127.0.0.1 -p " & ftp & " -w -u shop -P secret -d " & Served))
        Servers.Add(Process.Start("/usr/bin/python3", "-m http.server " & http & " --bind 127.0.0.1 -d " & Served))
        Threading.Thread.Sleep(1500)
        FtpUrl = "ftp://127.0.0.1:" & ftp & "/" : HttpUrl = "http://127.0.0.1:" & http & "/"
    End Sub

    ReadOnly FtpUrl As String
    Friend ReadOnly HttpUrl As String

    ' The main window, started, with the servers in place of those its start read.
    Friend Function Connected() As Form1
        Dim window As Form1 = DraveviaTests.Programs()
        window.Show()
        Ftp1Public = FtpUrl : Ftp2Plans = FtpUrl : Ftp3Mails = FtpUrl
        Http1Public = HttpUrl : Http2Plans = HttpUrl
        User1 = "shop" : Passw1 = "secret" : Station = "00000"
        Return window
    End Function

    Private Shared Function FreePort() As Integer
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each p In Servers
            p.Kill()
        Next
    End Sub

    ' Form17 sends the program in the editor to another station, and receives this station's.
    <Fact>
    Public Sub ProgramsAreSentAndReceivedThroughTheServers()
        Dim main As Form1 = Connected()
        InterNet = 1
        File.WriteAllText("c:\turbo\NewBmp", "")
        DraveviaTests.Pump(1500)
        DraveviaTests.Press(main.Button29)
        Dim screen As Form17 = dravevia.My.MyProject.Forms.Form17
        screen.TextBox1.Text = "12345"
        DraveviaTests.Press(screen.Button7)
        Dim sent As String = Path.Combine(Served, "1234550001.bmp")
        Assert.True(File.Exists(sent))
        Assert.Equal(File.ReadAllBytes("c:\turbo\tmp.bmp"), File.ReadAllBytes(sent))
        ' The 246-byte header, one byte a character as on Windows: BM, then the record's place.
        Assert.Equal({&H42, &H4D, 246, 0, 0, 0}, File.ReadAllBytes(sent).Take(6).Select(Function(b) CInt(b)))

        File.Copy(sent, Path.Combine(Served, "0000050001.bmp"))
        DraveviaTests.Press(screen.Button6)
        Assert.Equal(File.ReadAllBytes(sent), File.ReadAllBytes("c:\turbo\bmp\int50001.bmp"))
        Assert.False(File.Exists(Path.Combine(Served, "0000050001.bmp")))
        Assert.Equal("(1) אינטרנט-שלח/קבל", main.Button29.Text)
        ' Moved to the flow, it is the top program and opens in the Toto editor (type 101).
        screen.ListBox1.SelectedIndex = 0
        DraveviaTests.Press(screen.Button2, 1000)
        Assert.Equal("c:\turbo\bmp\bmp50000.bmp", FormFileName)
        Assert.True(dravevia.My.MyProject.Forms.Form7.Visible)
    End Sub

    ' A message for all (key 14000001) stays on the server, one for this station (00000 at 3 to
    ' 7 of the key) is deleted there; both are kept in c:\turbo\messages and fill the grid, where
    ' a click shows one.
    <Fact>
    Public Sub MessagesForAllAndForThisStationShowInTheGrid()
        Dim main As Form1 = Connected()
        For Each m In {("msg000114000001.txt", "For all"), ("msg0002AB00000C.txt", "For us")}
            Dim record As New messages.messagerecord With {.key = 1, .date1 = "15-12-2026", .subject = m.Item2, .content = "Text"}
            FileOpen(1, Path.Combine(Served, m.Item1), OpenMode.Binary)
            FilePut(1, record)
            FileClose(1)
        Next
        DraveviaTests.Press(main.Button33)
        Dim grid As DataGridView = dravevia.My.MyProject.Forms.messages.DataGridView1
        Assert.Equal({"For all", "For us"}, Enumerable.Range(0, 2).Select(Function(r) CStr(grid.Rows(r).Cells(1).Value)).OrderBy(Function(s) s))
        Assert.True(File.Exists("c:\turbo\messages\msg0002AB00000C.txt"))
        Assert.True(File.Exists(Path.Combine(Served, "msg000114000001.txt")))
        Assert.False(File.Exists(Path.Combine(Served, "msg0002AB00000C.txt")))
        ' A click on a message shows it.
        DraveviaTests.CellClick(grid, 1, 1)
        Assert.Equal(grid.Rows(1).Cells(1).Value, dravevia.My.MyProject.Forms.messages.TextBox1.Text)
        Assert.Equal("Text", dravevia.My.MyProject.Forms.messages.TextBox2.Text)
    End Sub

    ' A comment goes to the mail folder as comment10000.txt, with the program attached; an empty
    ' one only blinks Button1.
    <Fact>
    Public Sub CommentIsSentUnlessEmpty()
        Dim main As Form1 = Connected()
        Station = "12345"
        File.WriteAllText("c:\turbo\NewBmp", "")
        DraveviaTests.Pump(1500)
        DraveviaTests.Press(main.Button2)
        Dim screen As comments = dravevia.My.MyProject.Forms.comments
        screen.Button1.PerformClick()
        Assert.Empty(Directory.GetFiles(Served))
        screen.TextBox4.Text = "Good work"
        ' The program attached goes with the same 246-byte header as a program sent.
        screen.Button5.PerformClick()
        Assert.Equal({&H42, &H4D, 246, 0, 0, 0}, File.ReadAllBytes("c:\turbo\tmp.bmp").Take(6).Select(Function(b) CInt(b)))
        screen.Button1.PerformClick()
        Assert.True(File.Exists(Path.Combine(Served, "comment10000.txt")))
        Assert.True(screen.Label8.Visible)
        Station = "00000"
    End Sub
End Class

' Form12, the service screen: prices and toggles kept in the registry, and the device's port.
Public Class ServiceTests
    ' The main window, started (not minimized, as the web page buttons leave it), and its service
    ' screen.
    Friend Shared Function Service() As Form12
        Dim main As Form1 = DraveviaTests.Programs()
        main.WindowState = FormWindowState.Normal
        main.Show()
        DraveviaTests.Press(main.Button1)
        Return dravevia.My.MyProject.Forms.Form12
    End Function

    <Fact>
    Public Sub PricesAreKeptBetween0And99AndTogglesFlip()
        Dim screen As Form12 = Service()
        For Each price In {(screen.Button4, "TotoPrice"), (screen.Button1, "Toto17Price"), (screen.Button17, "LotoPrice")}
            price.Item1.PerformClick()
            screen.TextBox1.Text = "123"
            screen.Button6.PerformClick()
            Assert.True(screen.Label2.Visible)
            Assert.Null(Registry.GetValue("HKEY_CURRENT_USER\" & Key, price.Item2, Nothing))
            ' The same button closes the box, and its refusal with it.
            price.Item1.PerformClick()
            Assert.False(screen.Label2.Visible)
            price.Item1.PerformClick()
            screen.TextBox1.Text = "2.5"
            screen.Button6.PerformClick()
            Assert.Equal("2.5", CStr(Registry.GetValue("HKEY_CURRENT_USER\" & Key, price.Item2, Nothing)))
        Next
        For Each toggle In {(screen.Button15, "Explains", Function() Explains), (screen.Button16, "AutoChangingScan", Function() AutoChangingScan), (screen.Button34, "AudioSpk", Function() AudioSpk)}
            Dim was As Integer = toggle.Item3()
            toggle.Item1.PerformClick()
            Assert.Equal(If(was = 0, -1, 0), Registry.GetValue("HKEY_CURRENT_USER\" & Key, toggle.Item2, Nothing))
        Next
    End Sub

    ' The port list starts with COM0 (off-line); a chosen port is stored, and one that does not
    ' open leaves the main window OFF-LINE.
    <Fact>
    Public Sub ChosenPortIsKeptAndCom0IsOffLine()
        Dim screen As Form12 = Service()
        Dim main As Form1 = dravevia.My.MyProject.Forms.Form1
        screen.Button3.PerformClick()
        Assert.Equal("COM0", screen.ListBox1.Items(0))
        screen.ListBox1.Items.Add("COM9")
        screen.ListBox1.SelectedIndex = screen.ListBox1.Items.Count - 1
        Assert.Equal("COM9", Registry.GetValue("HKEY_CURRENT_USER\" & Key, "portName", Nothing))
        Assert.Equal("OFF-LINE", main.Label28.Text)
        Assert.False(screen.Label3.Visible)
        screen.Button3.PerformClick()
        screen.ListBox1.SelectedIndex = 0
        Assert.Equal("COM0", PortName)
        Assert.True(screen.Label3.Visible)
    End Sub

    ' Button10 (hidden) lists the samples of c:\turbo\exp in Form21, a row each from row 0, also when
    ' the first name found is no sample (exp.bmp, nothing before the dot).
    <Fact>
    Public Sub SamplesAreListedFromTheFirstRow()
        Dim screen As Form12 = Service()
        Dim sample As Byte() = Enumerable.Repeat(CByte(32), 300).ToArray()
        Array.Clear(sample, 0, 6)
        Text.Encoding.ASCII.GetBytes("Lotto").CopyTo(sample, 177)
        For Each name In {"exp.bmp", "exp50001.bmp", "exp50002.bmp"}
            File.WriteAllBytes("c:\turbo\exp\" & name, sample)
        Next
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(screen.Button10, {EventArgs.Empty})
        Dim grid As DataGridView = dravevia.My.MyProject.Forms.Form21.DataGridView1
        Assert.Equal({" 1", "Lotto", " 2", "Lotto"}, {grid.Rows(0).Cells(0).Value, grid.Rows(0).Cells(1).Value, grid.Rows(1).Cells(0).Value, grid.Rows(1).Cells(1).Value})
    End Sub

    ' Form53 keeps the scanner that turbo04 scans from (Scaner); the service screen tells it.
    <Fact>
    Public Sub ScannerChosenInForm53IsTheOneTurbo04Reads()
        Dim screen As Form12 = Service()
        Assert.Equal("סריקה מהתוכנה : לא", screen.Button20.Text)
        screen.Button20.PerformClick()
        dravevia.My.MyProject.Forms.Form53.ListBox1.SelectedIndex = 2
        Assert.Equal("CanoScan LiDE 210", Registry.GetValue("HKEY_CURRENT_USER\" & Key, "Scaner", Nothing))
        Assert.Equal("סריקה מהתוכנה : כן", screen.Button20.Text)
    End Sub
End Class

' The programs as one: turbo04 hands a scanned Winner slip to turbo06, which starts turbo06b and
' dravevia and makes the page a program of type 5; dravevia takes it up (it deletes turbo06's
' c:\turbo\NewBmp) and opens it in its editor Form58, whose Load writes the type back as 105.
Public Class ChainTests
    <Fact>
    Public Sub PageFromTurbo04EndsAsAProgramInDravevia()
        Run.Folder("turbo04.bmp", "turbo06.bmp", "292.wav")
        Run.SetProgramValue("Scaner", "CanoScan LiDE 200")
        ' Installed as run.sh lays them out: the literal names that Shell starts, the real folder
        ' that Mono needs beside them, and the libraries they load.
        Directory.CreateDirectory("c:/turbo007")
        For Each f In Directory.GetFiles(Bin).Where(Function(b) b.EndsWith(".exe") Or b.EndsWith(".dll"))
            For Each copy In {Path.GetFileName(f), "c:/turbo007/" & Path.GetFileName(f), "c:\turbo007\" & Path.GetFileName(f)}
                File.Copy(f, copy, True)
            Next
            Process.Start("chmod", "+x ""c:\turbo007\" & Path.GetFileName(f) & """").WaitForExit()
        Next
        Page.Sample("winner").Save("c:\turbo\bmp\page.bmp")
        Try
            Assert.Equal(0, Run.Start("turbo04.exe", """c:\turbo\bmp\page.bmp"""))
            For i As Integer = 1 To 300
                If File.Exists("c:\turbo\bmp\bmp50001.bmp") And Not File.Exists("c:\turbo\NewBmp") AndAlso TypeByte() = 105 Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Assert.True(File.Exists("c:\turbo\bmp\bmp50001.bmp"), String.Join(" ", Directory.GetFiles(".")) & " | " & String.Join(" ; ", Started().Values))
            Assert.False(File.Exists("c:\turbo\NewBmp"))
            Assert.Equal(105, TypeByte())
            Assert.Contains(Started().Values, Function(c) c.Contains("dravevia.exe"))
        Finally
            For Each p In Started()
                Process.Start("kill", CStr(p.Key)).WaitForExit()
            Next
        End Try
    End Sub

    ' The type byte of bmp50001.bmp, the byte after the image (0 while it is not there).
    Private Shared Function TypeByte() As Integer
        Try
            Dim b As Byte() = File.ReadAllBytes("c:\turbo\bmp\bmp50001.bmp")
            Return b(BitConverter.ToInt32(b, 2))
        Catch
            Return 0
        End Try
    End Function

    ' The programs running with this folder as HOME (the environment Run.Start gives), by id.
    Private Shared Function Started() As Dictionary(Of Integer, String)
        Dim found As New Dictionary(Of Integer, String)
        For Each proc In Directory.GetDirectories("/proc")
            Dim id As Integer
            If Not Integer.TryParse(Path.GetFileName(proc), id) Then Continue For
            Try
                If File.ReadAllText(proc & "/environ").Contains("HOME=" & Directory.GetCurrentDirectory() & vbNullChar) Then
                    found(id) = File.ReadAllText(proc & "/cmdline")
                End If
            Catch
            End Try
        Next
        Return found
    End Function
End Class
