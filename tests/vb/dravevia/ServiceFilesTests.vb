' The jobs of the service screen and of the comments screen that ask through a dialog: backup of
' the customers, 5000 random Lotto lines, a program's import and export, the ID of station 00000.
Imports dravevia
Imports Microsoft.Win32

Public Class ServiceFilesTests
    ' Answers the modal dialogs that open next, one text each (Nothing: only accept): typed into the
    ' dialog's box (Mono's file dialogs: the editable ComboBox of the file name; InputBox: its
    ' TextBox), then its AcceptButton is clicked. Dialogs still open after 10 seconds are cancelled,
    ' so a test cannot hang. Mono's file dialogs open in the folder the last one left (its setting
    ' LastFolder), here an empty one: of the images in a folder they make thumbnails in a thread of
    ' their own, which can end the process when the dialog closes.
    Friend Shared Sub Answer(ParamArray texts As String())
        Dim config As Type = GetType(Form).Assembly.GetType("System.Windows.Forms.MWFConfig")
        config.GetMethod("SetValue").Invoke(Nothing, {"FileDialog", "LastFolder", Directory.CreateDirectory("dialogs").FullName})
        Dim answered As New List(Of Form)
        Dim deadline As Date = Now.AddSeconds(10)
        Dim watch As New Timer With {.Interval = 100}
        Dim busy As Boolean
        AddHandler watch.Tick,
            Sub()
                Dim open As Form() = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal And f.Visible).ToArray()
                If open.Length = 0 And (answered.Count = texts.Length Or Now > deadline) Then watch.Stop()
                Dim dialog As Form = open.LastOrDefault(Function(f) Now > deadline Or (answered.Count < texts.Length And Not answered.Contains(f)))
                If dialog Is Nothing Or busy Then Exit Sub
                ' Answered after this tick, so that the timer also answers a dialog the answer opens.
                busy = True
                dialog.BeginInvoke(Sub()
                                       busy = False
                                       Reply(dialog, If(Now > deadline, Nothing, texts), answered)
                                   End Sub)
            End Sub
        watch.Start()
    End Sub

    Private Shared Sub Reply(dialog As Form, texts As String(), answered As List(Of Form))
        If texts Is Nothing Then
            dialog.DialogResult = DialogResult.Cancel
        Else
            answered.Add(dialog)
            Dim box As Control = Controls(dialog).FirstOrDefault(Function(c) TypeOf c Is TextBox OrElse (TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown))
            If box IsNot Nothing Then box.Text = texts(answered.Count - 1)
            dialog.AcceptButton.PerformClick()
        End If
    End Sub

    Private Shared Function Controls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Controls(c)))
    End Function

    ' Button22 writes 5000 lines of six different numbers 1-37 and a seventh 1-7; Button13 copies
    ' the customers' file.
    <Fact>
    Public Sub RandomLinesAndTheCustomersBackupGoToTheChosenFiles()
        Dim screen As Form12 = ServiceTests.Service()
        Answer(Path.GetFullPath("lines.txt"))
        DraveviaTests.Press(screen.Button22)
        Dim lines As String() = File.ReadAllLines("lines.txt")
        Assert.Equal(5000, lines.Length)
        For Each line In lines
            Dim n As Integer() = line.Split(","c).Select(Function(s) CInt(s)).ToArray()
            Assert.Equal(7, n.Length)
            Assert.Equal(6, n.Take(6).Where(Function(x) x >= 1 And x <= 37).Distinct().Count())
            Assert.InRange(n(6), 1, 7)
        Next
        File.WriteAllText("c:\turbo\names.txt", "Cohen;050-1234567")
        Answer(Path.GetFullPath("names.bak"))
        DraveviaTests.Press(screen.Button13)
        Assert.Equal("Cohen;050-1234567", File.ReadAllText("names.bak"))
        ' Without the customers' file the copy fails: the backup chosen keeps what it held (the
        ' dialogs: the file, its overwrite question, the failure's message).
        File.Delete("c:\turbo\names.txt")
        Answer(Path.GetFullPath("names.bak"), Nothing, Nothing)
        DraveviaTests.Press(screen.Button13)
        Assert.Equal("Cohen;050-1234567", File.ReadAllText("names.bak"))
    End Sub

    ' Button27 brings a program file into the flow after the last one; Button30 writes out the
    ' program in the editor (the top of the flow, bmp50001).
    <Fact>
    Public Sub ProgramIsImportedIntoTheFlowAndTheOneInTheEditorExported()
        Dim screen As Form12 = ServiceTests.Service()
        File.Copy("c:\turbo\bmp\bmp50002.bmp", "program.bmp")
        Answer(Path.GetFullPath("program.bmp"))
        DraveviaTests.Press(screen.Button27)
        Assert.Equal(File.ReadAllBytes("program.bmp"), File.ReadAllBytes("c:\turbo\bmp\bmp50004.bmp"))
        Assert.Equal("(4) תוכניות בזרימה", dravevia.My.MyProject.Forms.Form1.Button8.Text)
        Answer(Path.GetFullPath("out.bmp"))
        DraveviaTests.Press(screen.Button30)
        Assert.Equal(File.ReadAllBytes("c:\turbo\bmp\bmp50001.bmp"), File.ReadAllBytes("out.bmp"))
    End Sub

    ' Station 00000 is asked for an Israeli ID: a wrong check digit is refused and asked again;
    ' the good one is kept (its last eight digits, the key of the station's messages) and sent.
    <Fact>
    Public Sub CommentOfStation00000CarriesACheckedId()
        Using servers As New InternetTests()
            Dim main As Form1 = servers.Connected()
            DraveviaTests.Press(main.Button2)
            Dim screen As comments = dravevia.My.MyProject.Forms.comments
            screen.TextBox4.Text = "Call me"
            Answer("123456789", Nothing, "123456782")
            DraveviaTests.Press(screen.Button1)
            Assert.Equal("23456782", File.ReadAllText("c:\turbo\idnum.txt"))
            Assert.Contains("23456782", File.ReadAllText(Path.Combine(servers.Served, "comment10000.txt")))
            Assert.True(screen.Label8.Visible)
        End Using
    End Sub

    ' Button8 looks for the device: the first port that opens (the main window ON-LINE), else COM0;
    ' Button3 tells it.
    <Fact>
    Public Sub LookingForTheDeviceKeepsThePortThatOpensElseCom0()
        Dim screen As Form12 = ServiceTests.Service()
        PortName = "COM9"
        DraveviaTests.Press(screen.Button8)
        Dim main As Form1 = dravevia.My.MyProject.Forms.Form1
        Assert.Equal(If(PortName = "COM0", "OFF-LINE", "ON-LINE"), main.Label28.Text)
        Assert.Contains(PortName, IO.Ports.SerialPort.GetPortNames().Concat({"COM0"}))
        Assert.Equal(PortName & " : יציאת תקשורת", screen.Button3.Text)
        Assert.Equal(PortName, Registry.GetValue("HKEY_CURRENT_USER\" & Key, "portName", Nothing))
    End Sub
End Class
