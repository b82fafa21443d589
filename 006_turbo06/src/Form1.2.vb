' Startup form whose load handler first closes the main window of a running turboT process. It
' then loads and checks a 256-entry character table from a fixed bitmap file, builds VersionChr
' from it, and picks the scan folder from the command line or the registry. Next it counts
' dravevia and turbo06 processes, launches the companion programs when dravevia is absent, and
' starts Tmr1. The order matters: VersionChr needs Chr256 and the dravevia launch needs PathName.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public WithEvents Tmr1 As New System.Windows.Forms.Timer()

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only designer-created components are disposed here; Tmr1 is created with New and is not
        ' added to that container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Green
        Me.Button1.Location = New System.Drawing.Point(72, 22)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(65, 36)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "סיים"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(2, 73)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(28, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "4.21"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(208, 86)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Minimized
        open = 0
        processes = Process.GetProcessesByName("turboT")
        For Each proc In processes
            ' Assigning True stores -1, so any match makes open non-zero.
            open = True
        Next proc
        Application.DoEvents()

        If open <> 0 Then

            Try
                proc.CloseMainWindow()
            Catch
            End Try
        End If


        Try
            FreeFl = FreeFile()
            ' A record length of 1 makes each record number address one byte, with record 1 being
            ' the first byte.
            FileOpen(FreeFl, "c:\turbo007\turbo06.bmp", OpenMode.Random, , , 1)

            Dim chr = " "
            Dim j As Integer
            ' Bytes 54 through 309 must hold the values 0 through 255 in order, e.g. byte 54 must
            ' be 0 and byte 309 must be 255; any mismatch ends the program.
            For j = 54 To 309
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

        VersionChr = ""
        Dim i As Integer
        For i = 0 To 1
            ' Each index from Version is mapped through the loaded table into one character.
            VersionChr = VersionChr + Chr256(Version(i))
        Next

        Dim CmdLine() As String
        CmdLine = System.Environment.GetCommandLineArgs
        FileName = ""
        Dim joined As String = String.Join(", ", CmdLine)
        ' Element 0 is the executable path, so everything after the first ", " is kept; e.g.
        ' "a.exe, c:\scans" gives IndexOf 5, Mid(joined, 8) = "c:\scans".
        If joined.IndexOf(", ") > 0 Then
            PathName = Mid(joined, joined.IndexOf(", ") + 3)
        End If

        FreeFl = FreeFile()
        FileName = "c:\turbo\ScanPath.txt"


        ' With no command-line path, the registry value is used, or c:\turbo\bmp when that is
        ' empty, which is then stored; a command-line path is saved for later runs.
        If PathName = "" Then
            Dim Folder = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "PathName", Nothing))
            If Folder = "" Then
                PathName = "c:\turbo\bmp"
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "PathName", PathName)
            Else
                PathName = Folder
            End If
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "PathName", PathName)

        End If

        Dim open07
        open07 = 0
        processes = Process.GetProcessesByName("dravevia")
        For Each proc In processes
            open07 = -1
        Next proc
        processes = Process.GetProcessesByName("dravevia.vshost")
        For Each proc In processes
            MsgBox("לא ניתן להפעיל דרך 06 כאשר הפיתוח של 07 פועל")
            open07 = -1
        Next proc

        open = 0
        processes = Process.GetProcessesByName("turbo06")
        For Each proc In processes
            open = open + 1
        Next proc
        ' A second instance exits only when dravevia is also running; with open at 1, this is the
        ' only instance.
        If open > 1 And open07 = -1 Then
            MsgBox("התוכנה כבר פתוחה, וזוהי פתיחה נוספת של התוכנה")
            End
        End If

        ' Companions start only when no dravevia is running.
        If open07 = 0 Then
            Dim pn As String
            Dim Pid As Integer
            pn = "c:\turbo007\turbo06b.exe"
            Try
                Pid = Shell(pn, AppWinStyle.NormalFocus, False)
            Catch ex As Exception
                MsgBox("c:\turbo007\turbo06b.exe חסר ")
            End Try

            ' Quoting keeps a folder path containing spaces as one argument to dravevia.
            pn = "c:\turbo007\dravevia.exe """ & PathName & """"
            Dim fileExists As Boolean = System.IO.File.Exists("c:\turbo007\dravevia.exe")
            If fileExists = True Then
                Try
                    Pid = Shell(pn, AppWinStyle.NormalFocus, , -1)
                Catch ex As Exception
                    MsgBox(".נסה להפעיל את התוכנה כמנהל")
                End Try
            Else
                MsgBox("c:\turbo007\dravevia.exe חסר ")
            End If
        End If
        FileName = ""
        PlansInFlow = -1

        ' Tmr1 fires every 1000 ms once loading finishes.
        Tmr1.Interval = 1000
        Tmr1.Start()

    End Sub
End Class
