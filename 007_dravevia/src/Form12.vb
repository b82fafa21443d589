' Runs a settings window whose buttons read and write values under one current-user registry key:
' ticket prices, the communication port, the tables-per-form count, and on/off switches for
' internet use, scan automation, explanations and sound. All price edits share one inline panel
' (Button6, Button7, Label1, Label2, TextBox1). Button1, Button4 or Button17 chooses which price a
' later Button6 click commits by setting exactly one of three update flags. Mouse-enter handlers
' show a button's tooltip text in Label4 when explanations are on. Button10 fills Form21's grid by
' scanning exp*.bmp files and parsing fields at fixed byte offsets in each. Other buttons open
' helper forms, launch external programs, back up a file and write a random lotto file.
Imports System.IO.Ports

Public Class Form12
    ''' <summary>
    ''' Raw registry text for the tables-per-form count, read in Load; an empty value means nothing
    ''' is stored yet.
    ''' </summary>
    Dim RegValue As String
    Dim MSComm1 As SerialPort
    ''' <summary>
    ''' Holds the price text read from the registry when the panel opens, and the typed text when
    ''' Button6 commits. Button6 falls back to the old text when the box is empty. Both Toto prices
    ''' share this pair, so the old text is whichever Toto price was read last.
    ''' </summary>
    Dim OldTotoPrice, NewTotoPrice As String
    Dim OldLotoPrice, NewLotoPrice As String

    ''' <summary>
    ''' Nonzero means set. Button6 tests Loto first, then Toto, then Toto17, so only the first set
    ''' flag counts.
    ''' </summary>
    Dim LotoApdatePrice As Integer
    Dim TotoApdatePrice As Integer
    Dim Toto17ApdatePrice As Integer

    ''' <summary>
    ''' Button20 opens Form53, so closing this form closes it too.
    ''' </summary>
    Private Sub Form12_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Form53.Close()
    End Sub

    ''' <summary>
    ''' Shows an image picker and returns the chosen path, also writing it back through the ByRef
    ''' argument. On cancel the argument comes back unchanged and is returned as is.
    ''' </summary>
    Private Function OpenFile(ByRef filepath As Object) As String
        ' Create a OpenFileDialog object.
        Dim openFileDialog1 As New OpenFileDialog()

        ' Initializes the FileName property to null reference.
        openFileDialog1.FileName = Nothing
        ' Define the filter and index.
        openFileDialog1.Filter = _
           "BMP files (*.bmp)|*.bmp|JPG files (*.jpg)|*.jpg"
        ' FilterIndex is 1-based, so 2 preselects the JPG entry.
        openFileDialog1.FilterIndex = 2
        ' Open the dialog for user to choose a file. This method
        ' will stop the application while user is selecting the
        ' file, and will resume the application after a choice
        ' is selected or the dialog is canceled.
        If openFileDialog1.ShowDialog() = DialogResult.OK Then
            ' If the file is chosen, take the FileName property as
            ' the return file path.
            filepath = openFileDialog1.FileName
        End If
        Return filepath
    End Function

    ''' <summary>
    ''' Loads the whole guide text into Form31's box. The file size becomes the record length, so
    ''' one FileGet of record 1 reads the entire file. A missing or empty file leaves Form31 shown
    ''' with its box untouched, and open or read errors are swallowed.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Form31.Show()

        Dim FileLen As Integer = 0
        Try
            Dim info As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo("c:\turbo007\guide.txt")
            FileLen = info.Length()
        Catch exp As Exception
            ' Exception occur.  File probably doesn't exist.
        End Try

        Dim filnum As Integer = FreeFile()
        If FileLen = 0 Then
            Exit Sub
        End If

        ' With fixed-length strings, FileGet reads as many characters as the target already holds,
        ' so the box text is padded to the file length first.
        Form31.TextBox1.Text = Space(FileLen)

        Try
            FileOpen(filnum, "c:\turbo007\guide.txt", OpenMode.Random, , , FileLen)
            FileGet(filnum, Form31.TextBox1.Text, 1, True)
            FileClose(filnum)
        Catch exp As Exception
            'Exception occur - open file error
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Toggles the price panel for the Toto17 price. If the panel is open it is closed; otherwise
    ''' Toto17Price is read from the registry into the box. The flags are set before the toggle, so
    ''' a following Button6 click commits to Toto17Price.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        LotoApdatePrice = 0
        LotoApdatePrice = 0
        TotoApdatePrice = 0
        Toto17ApdatePrice = -1
        Button4.Enabled = False   'Disable toto price change button
        If Button6.Visible = True Then
            Button6.Visible = False
            Button7.Visible = False
            Label1.Visible = False
            Label2.Visible = False
            TextBox1.Visible = False
            Button4.Enabled = True   'enable toto price change button
        Else
            Toto17Price = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "Toto17Price", Nothing)
            OldTotoPrice = Str(Toto17Price)
            TextBox1.Text = OldTotoPrice
            Button6.Visible = True
            Button7.Visible = True
            Label1.Visible = True
            TextBox1.Visible = True
            Button4.Enabled = True   'enable toto price change button
        End If
    End Sub

    ''' <summary>
    ''' Works like Button1 but selects TotoPrice, so Button6 then stores the typed value under
    ''' TotoPrice.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        LotoApdatePrice = 0
        LotoApdatePrice = 0
        TotoApdatePrice = -1
        Toto17ApdatePrice = 0
        Button4.Enabled = False   'Disable toto price change button
        If Button6.Visible Then
            Button6.Visible = False
            Button7.Visible = False
            Label1.Visible = False
            Label2.Visible = False
            TextBox1.Visible = False
            Button4.Enabled = True   'enable toto price change button
        Else
            TotoPrice = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "TotoPrice", Nothing)
            OldTotoPrice = Str(TotoPrice)
            TextBox1.Text = OldTotoPrice
            Button6.Visible = True
            Button7.Visible = True
            Label1.Visible = True
            TextBox1.Visible = True
            Button4.Enabled = True   'enable toto price change button
        End If
    End Sub

    ''' <summary>
    ''' Hides the offline notice and asks Form1 to refresh the port list.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Label3.Visible = False
        Form1.BringComList()
    End Sub

    ''' <summary>
    ''' Stores the chosen port name in the registry and acts on it at once. A negative index (no
    ''' selection) only hides the list. COM0 means working without communication: no port is opened,
    ''' both this form and Form1 show OFF-LINE, and the second label is cleared.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        If ListBox1.SelectedIndex < 0 Then
            ListBox1.Visible = False
            Exit Sub
        End If

        PortName = ListBox1.Items(ListBox1.SelectedIndex)
        Button3.Text = PortName + " : יציאת תקשורת"
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "portName", PortName)

        If PortName <> "COM0" Then
            Label3.Visible = False   '!בחרת לעבוד ללא תקשורת
            Form1.OpenPort()
        Else
            Label3.Visible = True    '!בחרת לעבוד ללא תקשורת
            Form1.Label28.Text = "OFF-LINE"  'Red
            Form1.Label27.Text = ""  'Red
            Label28.Text = "OFF-LINE"  'Red
            Label27.Text = ""  'Red
        End If
        ListBox1.Hide()
    End Sub

    ''' <summary>
    ''' Clicking the form body closes the open port list.
    ''' </summary>
    Private Sub form1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Click
        ListBox1.Hide()
    End Sub

    ''' <summary>
    ''' Hides the offline notice and has Form1 search for a port.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Label3.Visible = False
        Form1.LookForComPort()
    End Sub

    ''' <summary>
    ''' Reads each stored setting into button captions and colors. The toggle handlers below write
    ''' the same registry names and set the same captions, so the two places must stay in step.
    ''' </summary>
    Private Sub Form12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ToolTip1.Active = False

        RegValue = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "Loto14", Nothing)
        Dim ScanValue As String
        ' An empty or missing Loto14 value defaults to 14 and is written back, so later loads find
        ' a value.
        If RegValue = "" Then
            TbPerFormSimpleLoto14 = 14
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "Loto14", TbPerFormSimpleLoto14)
        Else
            TbPerFormSimpleLoto14 = Val(RegValue)
        End If
        ' Str puts a leading space before a positive number, and Mid from 2 drops it: 14 gives "
        ' 14", then "14".
        Button21.Text = Mid(Str(TbPerFormSimpleLoto14), 2) + " :טבלאות לטופס לוטו"

        ScanValue = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "Scaner", Nothing)
        ' Any non-empty Scaner (the scanner turbo04 scans from) value counts as scanning enabled.
        If ScanValue = "" Then
            Button20.Text = "סריקה מהתוכנה : לא"
        Else
            Button20.Text = "סריקה מהתוכנה : כן"
        End If

        ' The price panel starts hidden; Button1, Button4 or Button17 opens it.
        Button6.Visible = False
        Button7.Visible = False
        Label1.Visible = False
        Label2.Visible = False
        TextBox1.Visible = False
        Label3.Visible = False

        Label5.Text = VersionStr + " :גירסת תוכנה"
        If AudioSpk Then
            Button34.Image = My.Resources.AudioSpk
        Else
            Button34.Image = My.Resources.NoAudioSpk
        End If

        ' Each of the three reads below overwrites TextBox1 and the old text. After Load the box
        ' holds the Loto price and OldTotoPrice holds the Toto17 price text. The panel buttons
        ' reread their own value before showing the box.
        TotoPrice = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "TotoPrice", Nothing)
        OldTotoPrice = Str(TotoPrice)
        TextBox1.Text = OldTotoPrice
        Button4.Text = OldTotoPrice + " : מחיר טור טוטו"

        Toto17Price = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "Toto17Price", Nothing)
        OldTotoPrice = Str(Toto17Price)
        TextBox1.Text = OldTotoPrice
        Button1.Text = OldTotoPrice + " : מחיר טוטו פלוס"

        LotoPrice = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "LotoPrice", Nothing)
        OldLotoPrice = Str(LotoPrice)
        TextBox1.Text = OldLotoPrice
        Button17.Text = OldLotoPrice + " : מחיר טבלת לוטו"

        Button3.Text = PortName + " : יציאת תקשורת"

        Label27.Text = Form1.Label27.Text
        Label28.Text = Form1.Label28.Text

        InterNet = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "InterNet", Nothing)
        ' InterNet counts as on only when it lies strictly between 0 and InterNetMax. Button9 uses
        ' the same test.
        If (InterNet > 0) And (InterNet < InterNetMax) Then
            Button9.UseVisualStyleBackColor = True
            Button9.Text = "כעת עם גישה לאינטרנט"
        Else
            Button9.BackColor = Color.Yellow
            Button9.Text = "כעת ללא גישה לאינטרנט"
        End If

        AutoChangingScan = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "AutoChangingScan", Nothing)
        ' Treated as a flag: any nonzero value reads as on.
        If AutoChangingScan Then
            Button16.BackColor = Color.Cyan
            Button16.Text = "כעת אוטומציה בסריקה"
        Else
            Button16.BackColor = Color.Yellow
            Button16.Text = "ללא אוטומציה בסריקה"
        End If

        If Explains Then
            Button15.UseVisualStyleBackColor = True
            Button15.Text = "בטל הסברים"
        Else
            Button15.BackColor = Color.Yellow
            Button15.Text = "החזר הסברים"
        End If

    End Sub

    ''' <summary>
    ''' Cancels the price panel without saving.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Button6.Visible = False
        Button7.Visible = False
        Label1.Visible = False
        Label2.Visible = False
        TextBox1.Visible = False
    End Sub

    ''' <summary>
    ''' Commits the price picked by the update flags. An empty box keeps the old text. The parsed
    ''' value must be 0 to 99 and the text at most 5 characters; otherwise Label2 shows and the
    ''' panel stays open. Example: "12.5" parses to 12.5 with length 4 and is saved, while "150"
    ''' fails the range test. The caption shows the typed text, but the registry gets the parsed
    ''' number.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If LotoApdatePrice Then
            Label2.Visible = False

            NewLotoPrice = TextBox1.Text
            If NewLotoPrice = Nothing Then
                NewLotoPrice = OldLotoPrice
            End If

            ' Val reads the leading numeric characters and gives 0 when there are none.
            LotoPrice = Val(NewLotoPrice)
            If LotoPrice < 0 Or LotoPrice > 99 Or Len(NewLotoPrice) > 5 Then
                Label2.Visible = True
                Exit Sub
            End If

            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "LotoPrice", LotoPrice)
            Button17.Text = NewLotoPrice + " : מחיר טבלת לוטו"

        Else
            If TotoApdatePrice Then
                Label2.Visible = False

                NewTotoPrice = TextBox1.Text
                If NewTotoPrice = Nothing Then
                    NewTotoPrice = OldTotoPrice
                End If

                TotoPrice = Val(NewTotoPrice)
                If TotoPrice < 0 Or TotoPrice > 99 Or Len(NewTotoPrice) > 5 Then
                    Label2.Visible = True
                    Exit Sub
                End If
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "TotoPrice", TotoPrice)
                Button4.Text = NewTotoPrice + " : מחיר טור טוטו"

            Else
                If Toto17ApdatePrice Then
                    Label2.Visible = False

                    NewTotoPrice = TextBox1.Text
                    If NewTotoPrice = Nothing Then
                        NewTotoPrice = OldTotoPrice
                    End If

                    Toto17Price = Val(NewTotoPrice)
                    If Toto17Price < 0 Or Toto17Price > 99 Or Len(NewTotoPrice) > 5 Then
                        Label2.Visible = True
                        Exit Sub
                    End If
                    My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "Toto17Price", Toto17Price)
                    Button1.Text = NewTotoPrice + " : מחיר טוטו פלוס"
                End If
            End If
        End If

        ' Reached after a successful save, or when no flag is set. Hides the panel and restarts
        ' Tmr1 after stopping Tmr4.
        Button6.Visible = False
        Button7.Visible = False
        Label1.Visible = False
        Label2.Visible = False
        TextBox1.Visible = False

        Tmr4.Stop()
        Tmr1.Interval = 100   'Set interval after 0.1 sec for next time
        Tmr1.Start()
    End Sub

    ''' <summary>
    ''' Flips the internet switch: a value counted as on becomes 0, and anything else becomes 1.
    ''' Turning it off also empties the shared arrays below by reallocating them with ReDim, which
    ''' keeps no contents without Preserve, and resets PointerNoTogether2 to 0.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If (InterNet > 0) And (InterNet < InterNetMax) Then   'מה הערך הקודם
            InterNet = 0
        Else
            InterNet = 1
        End If

        ' The value is now only 0 or 1, so this plain truth test agrees with the range test used
        ' at load.
        If InterNet Then
            Button9.UseVisualStyleBackColor = True
            Button9.Text = "כעת עם גישה לאינטרנט"
            Form58.Button9.Text = "אינטרנט-כן"
            Form1.Label36.Visible = False
        Else
            TimeWinnerData = ""
            Button9.BackColor = Color.Yellow
            Button9.Text = "כעת ללא גישה לאינטרנט"
            Form58.Button9.Text = "אינטרנט-לא"
            Form1.Label36.Visible = True
            ReDim Lines2(6, 360, 3)
            ReDim ExistFile(8)
            ReDim TochniaW2(6, 360, 16)
            ReDim NoTogetherTbl(6, 360, 1)
            ReDim NoTogether2(10000)
            PointerNoTogether2 = 0
            TimeWinnerData = ""
        End If
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "InterNet", InterNet)
    End Sub

    ''' <summary>
    ''' Opens a web page in the browser, minimizes the main forms and closes this one.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        System.Diagnostics.Process.Start("IExplore.exe", "http://www.lottery-support.example")
        Form1.MinimizeForms()
        Close()
    End Sub

    ''' <summary>
    ''' Closes this form and shows the comments form.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Me.Close()
        comments.Visible = True
    End Sub

    ''' <summary>
    ''' When explanations are on, shows the button's tooltip text in Label4 near the button. Load
    ''' deactivates ToolTip1, so it only stores these texts. Each button has its own offsets to
    ''' place Label4 beside it. The other MouseEnter handlers repeat this pattern, and each
    ''' MouseLeave hides Label4.
    ''' </summary>
    Private Sub Button4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.MouseEnter
        If Explains = 0 Then Exit Sub
        Label4.Text = ToolTip1.GetToolTip(Button4)
        Label4.Location = New Point(Button4.Location.X - 168, Button4.Location.Y + 37)
        Label4.Show()
    End Sub

    Private Sub Button4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.MouseLeave
        Label4.Hide()
    End Sub

    Private Sub Button34_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.MouseEnter
        If Explains = 0 Then Exit Sub
        Label4.Text = ToolTip1.GetToolTip(Button34)
        Label4.Location = New Point(Button34.Location.X - 90, Button34.Location.Y + 37)
        Label4.Show()
    End Sub

    Private Sub Button34_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.MouseLeave
        Label4.Hide()
    End Sub

    Private Sub Button1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        If Explains = 0 Then Exit Sub
        Label4.Text = ToolTip1.GetToolTip(Button1)
        Label4.Location = New Point(Button1.Location.X - 167, Button1.Location.Y + 38)
        Label4.Show()
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Label4.Hide()
    End Sub

    Private Sub Button3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.MouseEnter
        If Explains = 0 Then Exit Sub
        Label4.Text = ToolTip1.GetToolTip(Button3)
        Label4.Location = New Point(Button3.Location.X - 105, Button3.Location.Y + 38)
        Label4.Show()
    End Sub

    Private Sub Button3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.MouseLeave
        Label4.Hide()
    End Sub

    Private Sub Button8_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.MouseEnter
        If Explains = 0 Then Exit Sub
        Label4.Text = ToolTip1.GetToolTip(Button8)
        Label4.Location = New Point(Button8.Location.X - 202, Button8.Location.Y + 38)
        Label4.Show()
    End Sub

    Private Sub Button8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.MouseLeave
        Label4.Hide()
    End Sub

    Private Sub Button9_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.MouseEnter
        If Explains = 0 Then Exit Sub
        Label4.Text = ToolTip1.GetToolTip(Button9)
        Label4.Location = New Point(Button9.Location.X - 188, Button9.Location.Y + 38)
        Label4.Show()
    End Sub

    Private Sub Button9_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.MouseLeave
        Label4.Hide()
    End Sub

    Private Sub Button10_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.MouseEnter
        If Explains = 0 Then Exit Sub
        Label4.Text = ToolTip1.GetToolTip(Button10)
        Label4.Location = New Point(Button10.Location.X - 49, Button10.Location.Y + 38)
        Label4.Show()
    End Sub

    Private Sub Button10_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.MouseLeave
        Label4.Hide()
    End Sub

    Private Sub Button13_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.MouseEnter
        If Explains = 0 Then Exit Sub
        Label4.Text = ToolTip1.GetToolTip(Button13)
        Label4.Location = New Point(Button13.Location.X - 212, Button13.Location.Y + 38)
        Label4.Show()
    End Sub

    Private Sub Button13_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.MouseLeave
        Label4.Hide()
    End Sub

    Private Sub Button14_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.MouseEnter
        If Explains = 0 Then Exit Sub
        Label4.Text = ToolTip1.GetToolTip(Button14)
        ' The negative Y offset puts the label above this button.
        Label4.Location = New Point(Button14.Location.X - 210, Button14.Location.Y - 114)
        Label4.Show()
    End Sub

    Private Sub Button14_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.MouseLeave
        Label4.Hide()
    End Sub

    Private Sub Button15_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.MouseEnter
        If Explains = 0 Then Exit Sub
        Label4.Text = ToolTip1.GetToolTip(Button15)
        Label4.Location = New Point(Button15.Location.X - 40, Button15.Location.Y + 38)
        Label4.Show()
    End Sub

    Private Sub Button15_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.MouseLeave
        Label4.Hide()
    End Sub

    Private Sub Button16_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.MouseEnter
        If Explains = 0 Then Exit Sub
        Label4.Text = ToolTip1.GetToolTip(Button16)
        Label4.Location = New Point(Button16.Location.X - 95, Button16.Location.Y + 38)
        Label4.Show()
    End Sub

    Private Sub Button16_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.MouseLeave
        Label4.Hide()
    End Sub

    Private Sub Button17_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.MouseEnter
        If Explains = 0 Then Exit Sub
        Label4.Text = ToolTip1.GetToolTip(Button17)
        Label4.Location = New Point(Button17.Location.X - 67, Button17.Location.Y + 37)
        Label4.Show()
    End Sub

    Private Sub Button17_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.MouseLeave
        Label4.Hide()
    End Sub

    Private Sub Button12_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.MouseEnter
        If Explains = 0 Then Exit Sub
        Label4.Text = ToolTip1.GetToolTip(Button12)
        ' The negative Y offset puts the label above the button, aligned with its left edge.
        Label4.Location = New Point(Button12.Location.X - 0, Button12.Location.Y - 148)
        Label4.Show()
    End Sub

    Private Sub Button12_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.MouseLeave
        Label4.Hide()
    End Sub

    Private Sub Button11_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.MouseEnter
        If Explains = 0 Then Exit Sub
        Label4.Text = ToolTip1.GetToolTip(Button11)
        ' Same as Button12: the label sits above the button, left-aligned.
        Label4.Location = New Point(Button11.Location.X - 0, Button11.Location.Y - 111)
        Label4.Show()
    End Sub

    Private Sub Button11_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.MouseLeave
        Label4.Hide()
    End Sub

    Private Sub Button18_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.MouseEnter
        If Explains = 0 Then Exit Sub
        Label4.Text = ToolTip1.GetToolTip(Button18)
        Label4.Location = New Point(Button18.Location.X - 0, Button18.Location.Y + 38)
        Label4.Show()
    End Sub

    Private Sub Button18_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.MouseLeave
        Label4.Hide()
    End Sub

    Private Sub Button19_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.MouseLeave
        Label4.Hide()
    End Sub

    ''' <summary>
    ''' Backs up names.txt to a file the user picks. The TopMost state of the main forms is lowered
    ''' first so the save dialog is not hidden beneath them, then restored whether or not a file was
    ''' chosen. Only one of Form7 or Form9 is changed, and Form7 takes precedence.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Cursor = Cursors.WaitCursor

        Form1.CloseForms()
        Form1.TopMost12False()

        If Form7.Visible Then
            Form7.TopMost = False
        Else
            If Form9.Visible Then
                Form9.TopMost = False
            End If
        End If

        Dim mydialog As New SaveFileDialog
        mydialog.Filter = "*.*|*.*"
        mydialog.Title = "גיבוי קובץ לקוחות"
        mydialog.RestoreDirectory = True
        mydialog.FileName = ""
        mydialog.ShowDialog()

        Cursor = Cursors.Default

        ' An empty name means the dialog was cancelled.
        If mydialog.FileName <> "" Then
            Try
                ' An existing target is overwritten only by a copy that goes ahead, so a failed copy
                ' keeps the old backup, and the failure is told.
                My.Computer.FileSystem.CopyFile("c:\turbo\names.txt", mydialog.FileName, True)
            Catch exp As Exception
                MsgBox("הגיבוי נכשל")
            End Try
        End If

        If Form7.Visible Then
            Form7.TopMost = True
        Else
            If Form9.Visible Then
                Form9.TopMost = True
            End If
        End If

        Form1.TopMost12True()

    End Sub

    ''' <summary>
    ''' Opens default1 and closes this form.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        default1.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Flips explanations between 0 and -1 (VB's True) and saves the value; the MouseEnter handlers
    ''' read it.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        If Explains Then
            Button15.BackColor = Color.Yellow
            Button15.Text = "החזר הסברים"
            Explains = 0
        Else
            Button15.UseVisualStyleBackColor = True
            Button15.Text = "בטל הסברים"
            Explains = -1
        End If
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "Explains", Explains)
    End Sub

    ''' <summary>
    ''' Closes this form, toggles Form21, then gives its grid six named columns with fixed widths
    ''' before BringList adds one row per file. In order the columns are file number, game, rows,
    ''' forms, price and description, matching the cell indexes BringInfFromFiles writes.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.Close()

        If Form21.Visible = False Then   'אם הטופס סגור פתח אותו
            Form21.Show()
        Else
            Form21.Close()
        End If

        Form21.DataGridView1.ColumnCount = 6
        Form21.DataGridView1.Columns(0).Name = "קובץ"
        Form21.DataGridView1.Columns(1).Name = "משחק"
        Form21.DataGridView1.Columns(2).Name = "טורים"
        Form21.DataGridView1.Columns(3).Name = "טפסים"
        Form21.DataGridView1.Columns(4).Name = "מחיר"
        Form21.DataGridView1.Columns(5).Name = "תיאור"
        Form21.DataGridView1.Columns(0).Width = 41
        Form21.DataGridView1.Columns(1).Width = 61
        Form21.DataGridView1.Columns(2).Width = 61
        Form21.DataGridView1.Columns(3).Width = 40
        Form21.DataGridView1.Columns(4).Width = 80
        Form21.DataGridView1.Columns(5).Width = 490

        BringList()
    End Sub

    ''' <summary>
    ''' Adds one grid row per file matching exp*.bmp. count is the index of the row just added, so
    ''' it starts at -1 and the first accepted file goes to row 0.
    ''' </summary>
    Sub BringList()
        Dim MyFile As String
        Dim j, i As Integer
        Dim count As Integer = -1

        ' Dir with a pattern starts a new scan, and Dir() with no argument continues it. Each name
        ' is then checked by hand: it must start with exp, have its dot at position 5 or later,
        ' and have bmp after the dot. Example: exp50012.bmp has its dot at 9 and passes.
        MyFile = Dir("c:\turbo\exp\exp*.bmp", FileAttribute.Normal)    ' Turn first .exp
        If MyFile = "" Then             ' If there are no files...
            Exit Sub                    ' No .exp files
        End If

        i = InStr(MyFile, ".")
        ' The empty Then branch skips any name that fails the test.
        If (Mid(MyFile, 1, 3) <> "exp") Or (i < 5) Or (Mid(MyFile, i + 1, 3) <> "bmp") Then
        Else
            count = 0
            Form21.DataGridView1.Rows.Add()
            Form21.DataGridView1.Rows(count).Height = 15
            BringInfFromFiles(MyFile, count)
            Form21.DataGridView1.Rows(count).Selected = False
        End If

        MyFile = Dir()  ' Turn next .exp
        Do While MyFile <> ""   ' Start the loop
            ' The syntax for the DIR function is: DIR([filespec]) where the "filespec" is a string of length 0 to 255 characters, 
            ' with a value that specifies a file name. filespec may include a directory or folder, as well a drive.
            ' If no file found, DIR returns a zero-length string ("").
            i = InStr(MyFile, ".")
            If (Mid(MyFile, 1, 3) <> "exp") Or (i < 5) Or (Mid(MyFile, i + 1, 3) <> "bmp") Then
            Else
                count += 1
                Form21.DataGridView1.Rows.Add()
                Form21.DataGridView1.Rows(count).Height = 15
                BringInfFromFiles(MyFile, count)
            End If
            MyFile = Dir()  ' Turn next next .exp
        Loop
    End Sub


    ''' <summary>
    ''' Fills one grid row from a file with a fixed layout. With record length 1, each record is one
    ''' byte, so record numbers are 1-based byte positions. The digits between exp and the dot,
    ''' minus 50000, become the file number: in exp50012.bmp the dot is at 9, Mid from 4 for 5
    ''' characters gives 50012, and the cell shows " 12".
    ''' </summary>
    Sub BringInfFromFiles(ByVal MyFile As String, ByVal i As Integer)
        Dim j, Ptr As Integer
        Dim TmpStr, Temp2Str As String
        Dim k As Integer = InStr(MyFile, ".")
        Dim filnum, LenHead, LenPay, dat4, LoTo, TbsInTotos As Integer
        Dim TotoPericeYegua As Long
        Dim TmplSg As String = Mid(MyFile, 4, k - 4)

        TmplSg = Str(Val(TmplSg) - 50000)
        Form21.DataGridView1.Rows(i).Cells(0).Value = TmplSg

        filnum = FreeFile()
        FileOpen(filnum, "c:\turbo\exp\" + MyFile, OpenMode.Random, , , 1)
        TmpStr = " "
        Temp2Str = ""
        ' Bytes 3 to 6 hold a little-endian offset. The byte just after that offset is a game-type
        ' code that selects the block sizes.
        For j = 3 To 6
            FileGet(filnum, TmpStr, j, True)
            Temp2Str = Temp2Str + TmpStr
        Next j
        dat4 = CvI(Temp2Str)
        Ptr = dat4 + 1
        FileGet(filnum, TmpStr, Ptr, True)
        LoTo = Asc(TmpStr)
        ' Each known code sets a header size and a payout size whose product is a block to skip.
        ' Codes 103 and 104 share sizes, and an unknown code leaves both at 0.
        If LoTo = 101 Then
            LenHead = 26
            LenPay = 21
        ElseIf Asc(TmpStr) = 102 Then
            LenHead = 40
            LenPay = 34
        ElseIf Asc(TmpStr) = 103 Then
            LenHead = 21
            LenPay = 15
        ElseIf Asc(TmpStr) = 104 Then
            LenHead = 21
            LenPay = 15
        ElseIf Asc(TmpStr) = 116 Then
            LenHead = 32
            LenPay = 13
        End If

        ' Skips 173 bytes plus the block, 2041 more for code 102, then 4 more bytes; each read
        ' below increments Ptr first. Example for code 101 with dat4 = 1000: 1000 + 173 + 546 + 4
        ' = 1723, so the name starts at byte 1724.
        Ptr = dat4 + 173 + (LenHead * LenPay)
        If LoTo = 102 Then
            Ptr = Ptr + 1 + 2040
        End If
        Ptr = Ptr + 4

        ' The fields follow in this order: 12-character name, 10-character row count, 8-character
        ' price, 9-character form count and 80-character description. The price is stored before
        ' the form count, although their grid columns are the other way round.
        TmplSg = Space(12)
        For j = 1 To 12
            Ptr = Ptr + 1
            FileGet(filnum, TmpStr, Ptr, True)
            Mid(TmplSg, j, 1) = TmpStr
        Next j
        Form21.DataGridView1.Rows(i).Cells(1).Value = Trim(TmplSg)

        TmplSg = Space(10)
        For j = 1 To 10
            Ptr = Ptr + 1
            FileGet(filnum, TmpStr, Ptr, True)
            Mid(TmplSg, j, 1) = TmpStr
        Next j
        Form21.DataGridView1.Rows(i).Cells(2).Value = Val(TmplSg)

        TbsInTotos = Val(TmplSg)

        TmplSg = Space(8)
        For j = 1 To 8
            Ptr = Ptr + 1
            FileGet(filnum, TmpStr, Ptr, True)
            Mid(TmplSg, j, 1) = TmpStr
        Next j
        ' Codes 2 and 102 take the unit price from the file; other codes use TotoPrice. Either is
        ' turned into hundredths and then multiplied by the row count.
        If LoTo = 2 Or LoTo = 102 Then
            TotoPericeYegua = CLng(Val(TmplSg) * 100)
        Else
            TotoPericeYegua = CLng((TotoPrice * 100))
        End If

        TotoPericeYegua = TotoPericeYegua * TbsInTotos

        TmplSg = Str(TotoPericeYegua)
        ' Above 99, the hundredths are written as a decimal by splitting Str's digits. For 1250,
        ' Str gives " 1250"; Mid from 2 for 2 characters gives 12, the last two characters give
        ' 50, and Val turns "12.50" into 12.5.
        If TotoPericeYegua > 99 Then TmplSg = (Mid(Str(TotoPericeYegua), 2, Len(Str(TotoPericeYegua)) - 3) + "." + Mid(Str(TotoPericeYegua), Len(Str(TotoPericeYegua)) - 1, 2))

        Form21.DataGridView1.Rows(i).Cells(4).Value = Val(TmplSg)

        TmplSg = Space(9)
        For j = 1 To 9
            Ptr = Ptr + 1
            FileGet(filnum, TmpStr, Ptr, True)
            Mid(TmplSg, j, 1) = TmpStr
        Next j
        Form21.DataGridView1.Rows(i).Cells(3).Value = Val(TmplSg)

        TmplSg = Space(80)

        For j = 1 To 80
            Ptr = Ptr + 1
            FileGet(filnum, TmpStr, Ptr, True)
            Mid(TmplSg, j, 1) = TmpStr
        Next j

        Form21.DataGridView1.Rows(i).Cells(5).Value = Trim(TmplSg)

        FileClose(filnum)
    End Sub

    ''' <summary>
    ''' Builds an integer from four character codes, least significant first: codes 10, 1, 0, 0 give
    ''' 10 + 256 = 266.
    ''' </summary>
    Private Function CvI(ByRef dat4 As String) As Integer
        Dim CByte1, CByte2, CByte3, CByte4 As Integer

        CByte1 = Asc(Mid(dat4, 1, 1))
        CByte2 = Asc(Mid(dat4, 2, 1))
        CByte3 = Asc(Mid(dat4, 3, 1))
        CByte4 = Asc(Mid(dat4, 4, 1))

        CvI = CByte1 + (CByte2 * 256) + (CByte3 * 65536) + (CByte4 * 16777216)
    End Function

    ''' <summary>
    ''' Flips scan automation between 0 and -1, updates the caption and color, and saves the value.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        If AutoChangingScan Then
            AutoChangingScan = 0
        Else
            AutoChangingScan = -1
        End If
        If AutoChangingScan Then
            Button16.BackColor = Color.Cyan
            Button16.Text = "כעת אוטומציה בסריקה"
        Else
            Button16.BackColor = Color.Yellow
            Button16.Text = "ללא אוטומציה בסריקה"
        End If
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "AutoChangingScan", AutoChangingScan)
    End Sub

    ''' <summary>
    ''' Works like Button1 but selects LotoPrice and uses the Loto old/new text.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        LotoApdatePrice = -1
        TotoApdatePrice = 0
        Toto17ApdatePrice = 0
        Button4.Enabled = False   'Disable toto price change button
        If Button6.Visible = True Then
            Button6.Visible = False
            Button7.Visible = False
            Label1.Visible = False
            Label2.Visible = False
            TextBox1.Visible = False
            Button4.Enabled = True   'enable toto price change button
        Else
            LotoPrice = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "LotoPrice", Nothing)
            OldLotoPrice = Str(LotoPrice)
            TextBox1.Text = OldLotoPrice
            Button6.Visible = True
            Button7.Visible = True
            Label1.Visible = True
            TextBox1.Visible = True
            Button4.Enabled = True   'enable toto price change button
        End If
    End Sub

    ''' <summary>
    ''' Toggles Form24: shows it if hidden, closes it if visible.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        If Form24.Visible = False Then
            Form24.Show()
        Else
            Form24.Close()
        End If
    End Sub

    ''' <summary>
    ''' Launches the contract program; any error from Shell is swallowed.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Try
            Shell("c:\turbo007\Contract.exe", AppWinStyle.NormalFocus)
        Catch exp As Exception
            'Exception occur - open file error
        End Try
    End Sub

    ''' <summary>
    ''' Flips sound between 0 and -1, shows the matching speaker icon, and saves the value.
    ''' </summary>
    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        If AudioSpk Then
            AudioSpk = 0
            Button34.Image = My.Resources.NoAudioSpk
        Else
            AudioSpk = -1
            Button34.Image = My.Resources.AudioSpk
        End If
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "AudioSpk", AudioSpk)
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Form1.InPort()
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        Form1.ExPort()
    End Sub

    ''' <summary>
    ''' Toggles Form53, which is also closed when this form closes.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        If Form53.Visible = False Then
            Form53.Show()
        Else
            Form53.Close()
        End If
    End Sub

    ''' <summary>
    ''' Steps the tables-per-form count through 2, 4, 6 and on to 14, then back to 2. A value
    ''' outside that list stays unchanged but is still saved. The caption drops Str's leading space.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        If TbPerFormSimpleLoto14 = 2 Then
            TbPerFormSimpleLoto14 = 4
        ElseIf TbPerFormSimpleLoto14 = 4 Then
            TbPerFormSimpleLoto14 = 6
        ElseIf TbPerFormSimpleLoto14 = 6 Then
            TbPerFormSimpleLoto14 = 8
        ElseIf TbPerFormSimpleLoto14 = 8 Then
            TbPerFormSimpleLoto14 = 10
        ElseIf TbPerFormSimpleLoto14 = 10 Then
            TbPerFormSimpleLoto14 = 12
        ElseIf TbPerFormSimpleLoto14 = 12 Then
            TbPerFormSimpleLoto14 = 14
        ElseIf TbPerFormSimpleLoto14 = 14 Then
            TbPerFormSimpleLoto14 = 2
        End If
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "Loto14", TbPerFormSimpleLoto14)
        Button21.Text = Mid(Str(TbPerFormSimpleLoto14), 2) + " :טבלאות בטופס לוטו"
    End Sub

    ''' <summary>
    ''' Writes 5000 random lotto lines to a chosen file. Each line has six distinct numbers from 1
    ''' to 37, then one from 1 to 7, separated by commas. Int(37 * Rnd()) + 1 spans 1 to 37 because
    ''' Rnd stays below 1: 0.999 gives 36 + 1 = 37.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Dim Ss, i, j, rd, DigitType As Integer
        Dim tmp6, tmp7 As String

        Dim mydialog As New SaveFileDialog
        mydialog.Filter = "*.*|*.*"
        mydialog.Title = "קובץ לוטו אקראי"
        mydialog.RestoreDirectory = True
        mydialog.FileName = ""
        mydialog.InitialDirectory = "c:\turbo"
        mydialog.ShowDialog()
        Cursor = Cursors.Default
        If mydialog.FileName = "" Then Exit Sub

        Ss = FreeFile()
        FileOpen(Ss, mydialog.FileName, OpenMode.Output)

        Randomize()
        ' Start putting 7 chars to tmp7 from 1 to 37 randomly
        tmp6 = Space(7)
        ' Every slot of the template is filled with Chr256(0), and 0 is never drawn. Each line
        ' starts from a fresh copy of this template.
        For rd = 1 To 7
            Mid(tmp6, rd, 1) = Chr256(0)
        Next rd

        For j = 1 To 5000
            tmp7 = tmp6
            For i = 1 To 6
                DigitType = (Int(37 * Rnd()) + 1)
                ' A number already in the line is rejected by lowering i, so Next redraws the same
                ' slot. The loop ends only when six distinct numbers are placed.
                If InStr(tmp7, Chr256(DigitType)) = 0 Then
                    Mid(tmp7, i, 1) = Chr256(DigitType)
                Else
                    i = i - 1
                End If
            Next i
            ' The seventh number is drawn on its own and may repeat one of the six.
            DigitType = (Int(7 * Rnd()) + 1)
            Mid(tmp7, 7, 1) = Chr256(DigitType)

            For rd = 1 To 6
                ' Each value written is Asc of the stored character, with commas between values
                ' and CRLF after the seventh.
                Print(Ss, Asc(Mid(tmp7, rd, 1)) & ",")
            Next rd
            Print(Ss, Asc(Mid(tmp7, 7, 1)) & vbCrLf)
        Next j
        FileClose(Ss)
    End Sub

    ''' <summary>
    ''' Shows a wait message and lets it paint with DoEvents. Then starts an external program from
    ''' c:\turbo007 and minimizes Form1 if its validation passes. If the start fails, the same form
    ''' shows a pointer to the web-support button and Form1 plays audio message 0.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Form32.Label1.Text = "המתן"
        Form32.Show()

        Application.DoEvents()
        Try
            Dim myProcess As Process = System.Diagnostics.Process.Start("C:\turbo007\TeamViewer12.exe")
            Form32.Close()
            If Form1.Validate() Then Form1.WindowState = FormWindowState.Minimized
        Catch ex As Exception
            Form32.Label1.Text = ".חפש תמיכה מהאינטרנט בכפתור מעל "
            Form32.Show()
            Form1.AudioMessage(0)
            Application.DoEvents()
        End Try
    End Sub

    ''' <summary>
    ''' Opens a web page in the browser and minimizes the main forms; unlike Button11, this form
    ''' stays open.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        System.Diagnostics.Process.Start("IExplore.exe", "http://www.remote-help.example")
        Form1.MinimizeForms()
    End Sub

End Class
