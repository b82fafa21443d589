' 006_turbo06: the scan processor. turbo04 starts it with the scan folder; each second it takes
' the lowest tmpN.bmp there, reads its marks and appends the record (see Pages.vb for the scans).
Imports System.Diagnostics
Imports System.Net
Imports Microsoft.Win32

Public Class Turbo06Tests
    Const Bmp As String = "c:\turbo\bmp\"

    ' A folder with the key file and recorders installed as turbo06b and, unless told otherwise,
    ' dravevia (whose absence stops the start at a message).
    Private Shared Sub Folder(Optional dravevia As Boolean = True, Optional key As String = "turbo06.bmp")
        If key = "" Then Run.Folder() Else Run.Folder(key)
        Install("c:\turbo007\turbo06b.exe")
        If dravevia Then Install("c:\turbo007\dravevia.exe")
    End Sub

    ' Runs turbo06 from its start on the scan folder for 8 seconds (time for the registry to be
    ' written); it must still run then.
    Private Shared Sub Turbo06(Optional args As String = """c:\turbo\bmp""", Optional ms As Integer = 8000)
        Assert.Null(Run.Start("turbo06.exe", args, ms))
    End Sub

    ' The record appended after the image (the file size is in bytes 3 to 6 of the header).
    Private Shared Function Record(file As String) As Byte()
        Dim b As Byte() = IO.File.ReadAllBytes(file)
        Return b.Skip(BitConverter.ToInt32(b, 2)).ToArray()
    End Function

    ' The indexes of the marks (bytes 1) in the 0/1 grid that follows the header, MarkH and POLI1.
    Private Shared Function Marks(record As Byte()) As Integer()
        Return Enumerable.Range(0, record.Length - 173).Where(Function(i) record(173 + i) = 1).ToArray()
    End Function

    <Fact>
    Public Sub StartTakesTheScanFolderAndStartsTurbo06bAndDravevia()
        Folder()
        Turbo06("""c:\scans""")
        Assert.Equal("c:\scans", Run.ProgramValue("PathName"))
        Assert.Equal("", Started("turbo06b.exe"))
        Assert.Equal("c:\scans", Started("dravevia.exe"))
    End Sub

    ' Without an argument the folder stored in the registry is used, else c:\turbo\bmp is stored.
    ' Without dravevia the start stops at its message, so no scan is read.
    <Fact>
    Public Sub ScanFolderComesFromTheRegistryElseTheDefault()
        Folder()
        Run.SetProgramValue("PathName", "c:\scans")
        Turbo06("")
        Assert.Equal("c:\scans", Started("dravevia.exe"))
        Folder(dravevia:=False)
        Page.Grid().Save(Bmp & "tmp1.bmp")
        Turbo06("")
        Assert.Equal("c:\turbo\bmp", Run.ProgramValue("PathName"))
        Assert.Equal("", Started("turbo06b.exe"))
        Assert.True(File.Exists(Bmp & "tmp1.bmp"))
    End Sub

    ' A missing or damaged key file stops at its message before the scan folder is looked at.
    <Fact>
    Public Sub KeyFileMissingOrBadStopsAtTheMessage()
        Folder(key:="")
        Turbo06()
        Assert.Null(Run.ProgramValue("PathName"))
        Folder(key:="")
        File.WriteAllBytes("c:\turbo007\turbo06.bmp", New Byte(400) {})
        Turbo06()
        Assert.Null(Run.ProgramValue("PathName"))
        Assert.False(File.Exists("turbo06b.exe.args"))
    End Sub

    ' Grid form 1 and coded form 66 are recognised, their marks framed in green in the image and
    ' their records appended: form code, version 4.21, MarkH, POLI1 and the marks.
    <Fact>
    Public Sub GridAndCodedScansGetTheirRecords()
        Folder()
        Page.Sample("grid").Save(Bmp & "tmp50001.bmp")
        Page.Sample("coded").Save(Bmp & "tmp50002.bmp")
        File.WriteAllText("c:\turbo\NewTmp", "")
        Turbo06()
        Dim grid As Byte() = Record(Bmp & "bmp50001.bmp")
        Assert.Equal({1, 4, 21}, grid.Take(3).Select(Function(b) CInt(b)))
        Assert.Equal(Page.GridY(0) - 18, BitConverter.ToInt32(grid, 165))
        Assert.Equal(Page.GridY(20) + 41, BitConverter.ToInt32(grid, 169))
        ' the form number 1 in cell (1, 1) and the mark in cell (11, 5) of the 26 by 20 grid
        Assert.Equal({0, 4 * 26 + 10}, Marks(grid))
        Assert.Equal(173 + 26 * 20, grid.Length)
        Dim image As Byte() = File.ReadAllBytes(Bmp & "bmp50001.bmp")
        Dim frame As Integer = 54 + 2520 * (700 - Page.GridY(5)) + (Page.GridX(11) - 8) * 3
        Assert.Equal({0, 255, 0}, image.Skip(frame).Take(3).Select(Function(b) CInt(b)))
        ' form 66 with bar code 10011000000001 is written as form 16 in a 32 by 13 grid
        Dim coded As Byte() = Record(Bmp & "bmp50002.bmp")
        Assert.Equal(16, coded(0))
        Assert.Equal({26, 32 + 10, 8 * 32 + 4, 8 * 32 + 5, 8 * 32 + 25}, Marks(coded))
        Assert.False(File.Exists(Bmp & "tmp50001.bmp") Or File.Exists(Bmp & "tmp50002.bmp") Or File.Exists("c:\turbo\NewTmp"))
        Assert.True(File.Exists("c:\turbo\NewBmp"))
        Assert.Equal("2", Run.ProgramValue("NoOffScnFiles"))
    End Sub

    ' A blank page gets the 165-byte bad-scan header and the next number after bmp50007; a file
    ' that is no bitmap is deleted and not counted. Once no tmp file is left, a new one waits for
    ' c:\turbo\NewTmp.
    <Fact>
    Public Sub UnreadablePagesAndOtherFiles()
        Folder()
        File.WriteAllText(Bmp & "bmp50007.bmp", "")
        Dim blank As Page = Page.Sample("blank")
        blank.Save(Bmp & "tmp1.bmp")
        File.WriteAllText(Bmp & "tmp2.bmp", "no bitmap")
        Dim later As Threading.Tasks.Task = Threading.Tasks.Task.Run(Sub()
                                                                         Threading.Thread.Sleep(8000)
                                                                         blank.Save(Bmp & "tmp3.bmp")
                                                                     End Sub)
        Turbo06(ms:=12000)
        later.Wait()
        Dim header As Byte() = Record(Bmp & "bmp50008.bmp")
        Assert.Equal(165, header.Length)
        Assert.Equal({0, 4, 21}, header.Take(3).Select(Function(b) CInt(b)))
        Assert.False(File.Exists(Bmp & "tmp2.bmp") Or File.Exists(Bmp & "bmp50009.bmp"))
        Assert.Equal("1", Run.ProgramValue("NoOffScnFiles"))
        Assert.True(File.Exists(Bmp & "tmp3.bmp"))
    End Sub

    ' A layout-51 slip (bar code 212211 read at 11 mm from the top, its baseline mark 10 mm left of
    ' the code and its anchor block 154 mm left) whose code has no columns in the program: it gets
    ' the bad-scan header, not an empty layout-51 record.
    <Fact>
    Public Sub Layout51CodeWithoutColumnsIsABadScan()
        Folder()
        Dim p As New Page(1240, 700)
        For Each x In {1100, 1114, 1121, 1135, 1149, 1156, 1163}
            p.Box(x - 2, 55, 3, 20)
        Next
        p.Box(1035, 100, 12, 11).Box(165, 90, 36, 21).Save(Bmp & "tmp50001.bmp")
        File.WriteAllText("c:\turbo\NewTmp", "")
        Turbo06()
        Assert.Equal({0, 4, 21}, Record(Bmp & "bmp50001.bmp").Take(3).Select(Function(b) CInt(b)))
    End Sub

    ' A Winner slip (form 55) with a programme code and no day marked takes the day from the
    ' programme list, served here by Python's http.server: the one day the list opens, tomorrow.
    <Fact>
    Public Sub WinnerSlipWithoutADayTakesItFromTheProgrammeList()
        Folder()
        Dim tomorrow As Integer = (Date.Today.DayOfWeek + 1) Mod 7 + 1
        List(tomorrow)
        Page.Sample("winner").Save(Bmp & "tmp1.bmp")
        Dim server As Process = Serve()
        Try
            Turbo06()
        Finally
            server.Kill()
            server.WaitForExit()
        End Try
        ' the code 1 in column 9 of row 2 and the day d in column 18 - d, as form 5
        Dim winner As Byte() = Record(Bmp & "bmp50001.bmp")
        Assert.Equal(5, winner(0))
        Assert.Equal({48, 57 - tomorrow}, Marks(winner))
    End Sub

    ' Without InterNet, or when the list can't be had (an old copy is deleted first), it is today.
    <Fact>
    Public Sub DayIsTodayWithoutTheList()
        Run.Folder()
        Dim today As Integer = Date.Today.DayOfWeek + 1
        List(today Mod 7 + 1)
        File.Copy("list.json", "c:\turbo007\RPMProgrammList_1_06.json")
        Using form As New turbo06.Form1()
            Dim day As Integer
            form.BringTochniaNumber(day)
            Assert.Equal(today, day)
            Registry.SetValue("HKEY_CURRENT_USER\" & Run.Key, "InterNet", "1")
            Registry.SetValue("HKEY_CURRENT_USER\" & Run.Key, "ProgrammListUrl", "http://127.0.0.1:1/list.json")
            form.BringTochniaNumber(day)
            Assert.Equal(today, day)
        End Using
    End Sub

    <Fact>
    Public Sub FinishEndsTheProgram()
        Folder()
        Assert.Equal(0, Run.Click("turbo06.exe", "Button1"))
    End Sub

    ' A programme list in list.json whose one template of the game Line opens on day.
    Private Shared Sub List(day As Integer)
        File.WriteAllText("list.json", "{""array"":[{""gameName"":""Line"",""rpmProgrammeTemplates"":[{""templateId"":7,""templateIndex"":" & day &
                          ",""rpmProgrammes"":[{""rpmProgrammeId"":100,""closeDateTime"":""2030-01-01T20:00:00""}]}]}]}")
    End Sub

    ' Serves the current folder with Python's http.server on a free port of this machine and
    ' points the programs' InterNet and ProgrammListUrl at its list.json.
    Private Shared Function Serve() As Process
        Dim free As New Sockets.TcpListener(IPAddress.Loopback, 0)
        free.Start()
        Dim port As Integer = CType(free.LocalEndpoint, IPEndPoint).Port
        free.Stop()
        Dim server As Process = Process.Start(New ProcessStartInfo("python3", "-m http.server " & port & " --bind 127.0.0.1") With {.UseShellExecute = False, .RedirectStandardError = True, .RedirectStandardOutput = True})
        server.BeginErrorReadLine()
        server.BeginOutputReadLine()
        For i As Integer = 1 To 50
            Try
                Using client As New Sockets.TcpClient("127.0.0.1", port)
                End Using
                Exit For
            Catch ex As Sockets.SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        Run.SetProgramValue("InterNet", "1")
        Run.SetProgramValue("ProgrammListUrl", "http://127.0.0.1:" & port & "/list.json")
        Return server
    End Function
End Class
