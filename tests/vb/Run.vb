' Shared by the tests: a fresh folder standing in for C:\turbo007 and c:\turbo, the programs'
' registry key, and a program run as its own process (End closes the whole process).
Imports System.Diagnostics
Imports System.Reflection
Imports System.Xml.Linq
Imports Microsoft.Win32

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Run
    Public Const Key As String = "Software\Pritanex\007_001"
    Public ReadOnly Bin As String = Path.GetDirectoryName(GetType(Run).Assembly.Location)

    ' Makes a new current folder with the named data files under C:\turbo007 (both cases, as the
    ' code spells it both ways) and clears this process's registry key.
    Public Function Folder(ParamArray files As String()) As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "turbo" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Directory.SetCurrentDirectory(dir)
        For Each f As String In files
            File.Copy(Path.Combine(Bin, "data", f), "c:\turbo007\" & f)
            File.Copy(Path.Combine(Bin, "data", f), "C:\turbo007\" & f)
        Next
        Registry.CurrentUser.DeleteSubKeyTree(Key, False)
        Return dir
    End Function

    Public Function Value(name As String) As Object
        Return Registry.GetValue("HKEY_CURRENT_USER\" & Key, name, Nothing)
    End Function

    ' Starts a program of Bin in the current folder, with HOME there so that its registry is the
    ' folder's; gives its exit code, or Nothing when it still runs after ms (it is then killed).
    ' Its output and that of the programs it starts go to this console: a pipe would close when it
    ' ends, and the programs it started (turbo06, dravevia) would end at their next write.
    Public Function Program(args As String, Optional ms As Integer = 15000) As Integer?
        Dim start As New ProcessStartInfo("mono", args) With {.UseShellExecute = False, .WorkingDirectory = Directory.GetCurrentDirectory()}
        start.EnvironmentVariables("HOME") = Directory.GetCurrentDirectory()
        Using p As Process = Process.Start(start)
            If p.WaitForExit(ms) Then Return p.ExitCode
            p.Kill()
            p.WaitForExit()
            Return Nothing
        End Using
    End Function

    ' Runs exe from its start with the arguments.
    Public Function Start(exe As String, Optional args As String = "", Optional ms As Integer = 15000) As Integer?
        Return Program("""" & Path.Combine(Bin, exe) & """ " & args, ms)
    End Function

    ' Starts exe from its Main in a process of its own and, once its window is up, clicks the
    ' named buttons in turn ("Close" closes the top window instead); see Main.
    Public Function Click(exe As String, ParamArray buttons As String()) As Integer?
        Return Program("""" & GetType(Run).Assembly.Location & """ """ & Path.Combine(Bin, exe) & """ " & String.Join(" ", buttons))
    End Function

    ' Installs this test exe as each named program, to record how it is started (see Main): Shell
    ' under Mono runs the literal file name, which must be executable, and only when the real path
    ' exists too.
    Public Sub Install(ParamArray programs As String())
        For Each p As String In programs
            Directory.CreateDirectory(Path.GetDirectoryName(p.Replace("\", "/")))
            File.Copy(GetType(Run).Assembly.Location, p.Replace("\", "/"))
            File.Copy(GetType(Run).Assembly.Location, p)
            Process.Start("chmod", "+x """ & p & """").WaitForExit()
        Next
    End Sub

    ' The arguments the program installed as name was started with, once it has written them.
    Public Function Started(name As String) As String
        For i As Integer = 1 To 100
            If File.Exists(name & ".args") Then Return File.ReadAllText(name & ".args")
            Threading.Thread.Sleep(100)
        Next
        Return Nothing
    End Function

    ' A registry value written by a program started with Start or Click.
    Public Function ProgramValue(name As String) As String
        Dim file As String = ".mono/registry/CurrentUser/software/pritanex/007_001/values.xml"
        If Not IO.File.Exists(file) Then Return Nothing
        Return XDocument.Load(file).Root.Elements("value").Where(Function(v) CStr(v.Attribute("name")) = name).Select(Function(v) v.Value).FirstOrDefault()
    End Function

    ' Stores a registry value for the programs started afterwards in the current folder.
    Public Sub SetProgramValue(name As String, text As String)
        Dim dir As String = ".mono/registry/CurrentUser/software/pritanex/007_001"
        Directory.CreateDirectory(dir)
        Dim values As XDocument = If(IO.File.Exists(dir & "/values.xml"), XDocument.Load(dir & "/values.xml"), New XDocument(New XElement("values")))
        values.Root.Add(New XElement("value", New XAttribute("name", name), New XAttribute("type", "string"), text))
        values.Save(dir & "/values.xml")
    End Sub

    ' Installed as another program, the test exe writes the arguments it was started with to
    ' <its file name>.args in the current folder and ends. Else it is the process side of Click:
    ' <tests>.exe <program> <button>...
    Public Sub Main(args As String())
        Dim self As String = Path.GetFileName(GetType(Run).Assembly.Location.Replace("\", "/"))
        If Not self.EndsWith("Tests.exe") Then
            ' Written whole under another name first, so that Started never reads it half written.
            File.WriteAllText(self & ".part", String.Join(" ", args))
            File.Move(self & ".part", self & ".args")
            Return
        End If
        Dim start As MethodInfo = Assembly.LoadFrom(args(0)).EntryPoint
        Dim clicks As EventHandler = Nothing
        clicks = Sub()
                     RemoveHandler Application.Idle, clicks
                     For Each name As String In args.Skip(1)
                         Application.DoEvents()
                         Dim top As Form = Application.OpenForms.Cast(Of Form)().Last(Function(f) f.Visible)
                         If name = "Close" Then
                             top.Close()
                         Else
                             top.Controls.Find(name, True).OfType(Of Button)().First().PerformClick()
                         End If
                     Next
                 End Sub
        AddHandler Application.Idle, clicks
        start.Invoke(Nothing, If(start.GetParameters().Length = 0, Nothing, New Object() {New String() {}}))
    End Sub
End Module
