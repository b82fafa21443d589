' 002_turbo04: the scan handler. The page is the argument or comes from the WIA stand-in's
' scanner (a folder under WIA holding the pages, see stubs/WIA/WIA.vb).
Imports System.Reflection
Imports turbo04

Public Class Turbo04Tests
    Const Scan As String = "c:\turbo\bmp\scan.bmp"

    ' A folder with the key file, the scanner model in the registry and the given programs
    ' installed as recorders of their argument (see Run.Install).
    Private Shared Sub Install(ParamArray programs As String())
        Run.Folder("turbo04.bmp")
        Run.SetProgramValue("Scaner", "CanoScan LiDE 200")
        Run.Install(programs)
    End Sub

    Private Shared Sub Feed(rows As Integer, form As Integer, Optional page As String = "1")
        Directory.CreateDirectory("WIA/CanoScan LiDE 200")
        Pages.Page("WIA/CanoScan LiDE 200/" & page & ".bmp", rows, form)
    End Sub

    <Fact>
    Public Sub PageIsRenamedAndHandedToTurbo06()
        Install("c:\turbo007\turbo06.exe")
        Pages.Page(Scan, Long150, 0)
        Assert.Equal(0, Run.Start("turbo04.exe", """" & Scan & """"))
        Assert.True(File.Exists("c:\turbo\bmp\tmp50001.bmp"))
        Assert.False(File.Exists(Scan))
        Assert.True(File.Exists("c:\turbo\NewTmp"))
        Assert.Equal("-1", Run.ProgramValue("AutoChangingScan"))
        Assert.Equal("c:\turbo\bmp", Started("turbo06.exe"))
        Pages.Page(Scan, Long150, 0)
        Assert.Equal(0, Run.Start("turbo04.exe", """" & Scan & """"))
        Assert.True(File.Exists("c:\turbo\bmp\tmp50002.bmp"))
    End Sub

    ' A short scan of a long form is deleted and the long length stored; with no scanner
    ' connected turbo05 tells of it, else the page is scanned again.
    <Fact>
    Public Sub ShortScanOfLongFormAsksForALongOne()
        Install("C:\turbo007\turbo05.exe", "c:\turbo007\turbo06.exe")
        Pages.Page(Scan, Short130, 52)
        Assert.Equal(0, Run.Start("turbo04.exe", """" & Scan & """"))
        Assert.Equal("2", Started("turbo05.exe"))
        Assert.False(File.Exists(Scan))
        Assert.Equal("-1", Run.ProgramValue("LongScan"))
        Assert.Equal("-1", File.ReadAllText("c:\turbo\NewLength").Trim())
        File.Delete("turbo05.exe.args")
        Pages.Page(Scan, Short130, 52)
        Feed(Long150, 52)
        Assert.Equal(0, Run.Start("turbo04.exe", """" & Scan & """"))
        Assert.True(File.Exists("c:\turbo\bmp\tmp50001.bmp"))
        Assert.Equal(New FileInfo("c:\turbo\bmp\tmp50001.bmp").Length, 54 + 3720 * Long150)
        Assert.False(File.Exists("turbo05.exe.args"))
    End Sub

    ' A long scan of a short form sets the length back to 0, unless AutoChangingScan is 0.
    <Fact>
    Public Sub LongScanOfShortFormSetsTheShortLength()
        Install("c:\turbo007\turbo06.exe")
        Pages.Page(Scan, Long150, 66)
        Assert.Equal(0, Run.Start("turbo04.exe", """" & Scan & """"))
        Assert.Equal("0", Run.ProgramValue("LongScan"))
        Assert.Equal("0", File.ReadAllText("c:\turbo\NewLength").Trim())
        Assert.True(File.Exists("c:\turbo\bmp\tmp50001.bmp"))
        File.Delete("c:\turbo\NewLength")
        Run.SetProgramValue("AutoChangingScan", "0")
        Pages.Page(Scan, Long150, 66)
        Assert.Equal(0, Run.Start("turbo04.exe", """" & Scan & """"))
        Assert.False(File.Exists("c:\turbo\NewLength"))
    End Sub

    ' An argument that is no bitmap is deleted and a page scanned instead; one that can't be
    ' opened starts turbo05 with 1.
    <Fact>
    Public Sub ArgumentThatIsNoBitmapIsDeleted()
        Install("C:\turbo007\turbo05.exe", "c:\turbo007\turbo06.exe")
        File.WriteAllText(Scan, "text")
        Assert.Equal(0, Run.Start("turbo04.exe", """" & Scan & """"))
        Assert.False(File.Exists(Scan))
        Assert.False(File.Exists("c:\turbo\bmp\tmp50001.bmp"))
        Directory.CreateDirectory(Scan)
        Assert.Equal(0, Run.Start("turbo04.exe", """" & Scan & """"))
        Assert.Equal("1", Started("turbo05.exe"))
    End Sub

    ' With no argument the scanner's page goes the same way; with no page the program ends.
    <Fact>
    Public Sub NoArgumentScansAPage()
        Install("c:\turbo007\turbo06.exe")
        Feed(Long150, 0)
        Assert.Equal(0, Run.Start("turbo04.exe"))
        Assert.True(File.Exists("c:\turbo\bmp\tmp50001.bmp"))
        Assert.Equal("c:\turbo\bmp", Started("turbo06.exe"))
        Assert.Equal(0, Run.Start("turbo04.exe"))
        Assert.False(File.Exists("c:\turbo\bmp\tmp50002.bmp"))
    End Sub

    ' A missing or bad key file shows its message; Button1 ends the program.
    <Fact>
    Public Sub KeyFileMissingOrBadShowsTheMessage()
        Run.Folder()
        Assert.Equal("turbo04.bmp חסר", Load().Label1.Text)
        File.WriteAllBytes("c:\turbo007\turbo04.bmp", New Byte(400) {})
        Assert.Equal("turbo04.bmp בעייה בקובץ", Load().Label1.Text)
        Assert.Equal(0, Run.Click("turbo04.exe", "Button1"))
    End Sub

    ' A registry write that fails shows Form2 and the page is still handled; here it stops at
    ' the message that turbo06 is missing, so the forms stay in this process.
    <Fact>
    Public Sub RegistryWriteFailureShowsForm2()
        Run.Folder("turbo04.bmp")
        Feed(Long150, 0)
        Dim key As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), ".mono/registry/CurrentUser/software/pritanex")
        Directory.CreateDirectory(Path.GetDirectoryName(key))
        File.WriteAllText(key, "")
        Try
            Dim form1 As Form1 = Load()
            Dim form2 As Form2 = Application.OpenForms.OfType(Of Form2)().Single()
            Assert.Equal("turbo04 - הווינדוס מונע כתיבה לזיכרון - 1", form2.Label1.Text)
            Assert.Equal("c:\turbo007\turbo06.exe חסר ", form1.Label1.Text)
            Assert.True(File.Exists("c:\turbo\bmp\tmp50001.bmp"))
            form2.Close()
        Finally
            File.Delete(key)
        End Try
    End Sub

    ' Shows Form1 here, for its error screens (their timer, which would end this process, is
    ' stopped) and closes it.
    Private Shared Function Load() As Form1
        Dim form As New Form1
        form.Show()
        For Each t As String In {"_Tmr1", "_Tmr2"}
            CType(GetType(Form1).GetField(t, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form), Timer).Stop()
        Next
        Assert.True(form.Label1.Visible)
        form.Close()
        Return form
    End Function
End Class
