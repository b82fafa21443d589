' Form12, the service screen: the programs it starts. The licence agreement is Contract.exe,
' started by Shell; remote help and the web pages are host programs (TeamViewer, the browser).
Imports dravevia

Public Class ServiceProgramsTests
    ' Button19 starts c:\turbo007\Contract.exe (the recorder installed under that name).
    <Fact>
    Public Sub LicenceAgreementStartsContract()
        Dim screen As Form12 = ServiceTests.Service()
        Install("c:\turbo007\Contract.exe")
        DraveviaTests.Press(screen.Button19)
        Assert.Equal("", Started("Contract.exe"))
    End Sub

    ' Button24 starts C:\turbo007\TeamViewer12.exe through Process.Start, which fails here as on a
    ' station without it: Form32 then points at the internet support button, with cue 0.
    <Fact>
    Public Sub RemoteHelpThatDoesNotStartPointsToTheInternetSupport()
        Dim screen As Form12 = ServiceTests.Service()
        File.Copy(Path.Combine(Bin, "data", "0.wav"), "C:\turbo007\0.wav")
        DraveviaTests.Press(screen.Button24)
        Assert.True(dravevia.My.MyProject.Forms.Form32.Visible)
        Assert.Equal(".חפש תמיכה מהאינטרנט בכפתור מעל ", dravevia.My.MyProject.Forms.Form32.Label1.Text)
    End Sub

    ' Button11 (our site, closing the screen) and Button23 (internet support) open their address
    ' in the browser (the stand-in records it in IExplore.txt).
    <Fact>
    Public Sub WebPagesOpenInTheBrowser()
        Dim screen As Form12 = ServiceTests.Service()
        File.Copy(Path.Combine(Bin, "IExplore.exe"), "IExplore.exe")
        For Each page In {(screen.Button23, "http://www.remote-help.example"), (screen.Button11, "http://www.lottery-support.example")}
            File.Delete("IExplore.txt")
            DraveviaTests.Press(page.Item1)
            For i As Integer = 1 To 100
                If File.Exists("IExplore.txt") Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Assert.Equal(page.Item2 & vbLf, File.ReadAllText("IExplore.txt"))
        Next
        Assert.True(screen.IsDisposed)
    End Sub
End Class
