' The test exe's start. Installed as another program (as turbo06 starts turbo06b and dravevia),
' it writes the arguments it was started with to <its file name>.args in the current folder and
' ends. Turbo06Tests.exe page FILE KIND writes a scan (see Page.Sample); else it is Run's click
' driver.
Public Module Recorder
    <STAThread>
    Public Sub Main(args As String())
        Dim name As String = Path.GetFileName(GetType(Recorder).Assembly.Location.Replace("\", "/"))
        If name <> "Turbo06Tests.exe" Then
            File.WriteAllText(name & ".args", String.Join(" ", args))
        ElseIf args(0) = "page" Then
            Page.Sample(args(2)).Save(args(1))
        Else
            Run.Main(args)
        End If
    End Sub

    ' Installs the recorder as each named program: Shell under Mono runs the literal file name,
    ' which must be executable, and only when the real path exists too.
    Public Sub Install(ParamArray programs As String())
        For Each p As String In programs
            Directory.CreateDirectory(Path.GetDirectoryName(p.Replace("\", "/")))
            File.Copy(GetType(Recorder).Assembly.Location, p.Replace("\", "/"))
            File.Copy(GetType(Recorder).Assembly.Location, p)
            Diagnostics.Process.Start("chmod", "+x """ & p & """").WaitForExit()
        Next
    End Sub

    ' The arguments the recorder installed as name was started with, once it has written them.
    Public Function Started(name As String) As String
        For i As Integer = 1 To 100
            If File.Exists(name & ".args") Then Return File.ReadAllText(name & ".args")
            Threading.Thread.Sleep(100)
        Next
        Return Nothing
    End Function
End Module
