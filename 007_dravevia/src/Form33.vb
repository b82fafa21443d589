Partial Public Class Form33
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckboxC131 As dravevia.checkboxC
    Friend WithEvents CheckboxC132 As dravevia.checkboxC
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label

    Private Sub TextBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Click
        ' Zero or non-numeric text is emptied before the once-only check, so this happens on every
        ' click.
        If Val(TextBox1.Text) = 0 Then TextBox1.Text = ""

        If Button2.Visible() Then Exit Sub

        Button2.Visible = True
        If Form1.Button10.Visible Then FirstTime = 0 : send = 0 'cancel שליחה למחטה
        Form1.clear()
        Form1.Label29.Visible = False   'כיתוב לעבירה בוצעה רמזור בתפעולי 
    End Sub

    Private Sub Form33_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Form1.DeleteForm()  'ריענון משתירים
    End Sub

    Private Sub MouseClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = MouseButtons.Left Then
            Dim TxtToBeTransferredToGrid As String  'תו שנלקח מהסיכת לתא של הטבלה
            Dim txtToTestPreviousKvutza As String
            Dim FirstBlank As Integer

            Label1.Text = ""
            Dim MaxCheckboxInAKvutza As Integer = 12      'כמקסימום צ'קבוקס
            Dim LastCheckboxInAKvutza As Integer = 11     'מס' הצ'קבוקסים האחרון - דילוג מחלק של הקנווה אם מעל זה
            Dim NoOfKvutza As Integer = 1
            Dim OneKvutzaInXY As Integer = 0

            For Each ctl As Control In Me.Controls
                If ctl.GetType Is GetType(checkboxC) Then
                    OneKvutzaInXY += 1  'הגדלת מונה
                    ' On a single-line If every statement after Then belongs to it, so the row
                    ' advances only when 12 boxes are counted. The 14th box lands at column 2 of
                    ' row 2.
                    If OneKvutzaInXY > MaxCheckboxInAKvutza Then NoOfKvutza += 1 : OneKvutzaInXY = 1 'מאפסים מונה פנימי - עוברים למערך הבא
                    Dim CB As checkboxC = CType(ctl, checkboxC)

                    If CB.Checked() Then
                        XYmarks(OneKvutzaInXY, NoOfKvutza) = True
                    Else
                        XYmarks(OneKvutzaInXY, NoOfKvutza) = False
                    End If
                End If
            Next

            Dim KvutsaOpName As Integer = 0    'מספר הקבוצה לבדיקה, אם יש -1 זה לא אומר שצריכה להצטרף, רק צריכה לבדוק
            ' Column 8 is paired with 7, then 6 with 5, then 4 with 3. KvutsaOpName 0, 1 and 2
            ' sends each pair to grid columns 0 to 3, 5 to 8 and 10 to 13.
            For OneKvutzaInXY = 8 To 4 Step -2     'מס מיצימלי צ'קבוקסים של צ'קבוקסים בכל קבוצה, וגם קבוצה קיים 1 הראשית, וליתר ביטחון התחלנו ב8-Crazi check 
                TxtToBeTransferredToGrid = ""
                txtToTestPreviousKvutza = ""
                For NoOfKvutza = 1 To 10
                    ' Row n adds character code n - 1 + 48, so rows 1 to 10 give codes 48 to 57,
                    ' the ASCII digits 0 to 9.
                    If XYmarks(OneKvutzaInXY, NoOfKvutza) Then TxtToBeTransferredToGrid = TxtToBeTransferredToGrid & Chr256(NoOfKvutza - 1 + 48)
                    If XYmarks(OneKvutzaInXY - 1, NoOfKvutza) Then txtToTestPreviousKvutza = txtToTestPreviousKvutza & Chr256(NoOfKvutza - 1 + 48)
                Next NoOfKvutza

                ' A column pair is listed only when both columns have a tick. A single ticked
                ' column is neither listed nor cleared.
                If TxtToBeTransferredToGrid <> "" And txtToTestPreviousKvutza <> "" Then 'קיימים בשתי הקבוצות
                    For NoOfKvutza = 1 To 10
                        ' Clearing both columns here is what unticks those boxes in the loop
                        ' below.
                        XYmarks(OneKvutzaInXY, NoOfKvutza) = 0
                        XYmarks(OneKvutzaInXY - 1, NoOfKvutza) = 0
                    Next NoOfKvutza

                    Dim LastRow As Integer = DataGridView1.RowCount - 1

                    'Test for blank space
                    For I = LastRow To 0 Step -1
                        ' Cells never set hold Nothing, which this comparison treats as an empty
                        ' string. The scan runs bottom up and stops at the last filled row; if
                        ' none is filled, FirstBlank stays 0.
                        If DataGridView1.Rows(I).Cells(KvutsaOpName * 5 + 1).Value <> "" Then

                            FirstBlank = I + 1 'found one empty row
                            I = 0
                        End If
                    Next I
                    ' Every digit of the column pairs with every digit of the previous column.
                    ' Ticks in rows 1 and 3 against one in row 2 give (0,1) and (2,1), and pairs
                    ' already in the block are skipped.
                    For NoOfKvutza = 1 To Len(TxtToBeTransferredToGrid)     'מדפיס רק את מה שצריך להדפיס
                        For OnestringInY = 1 To Len(txtToTestPreviousKvutza)    'בודק אם סיימנו להידפיס לטור זה בונה זה
                            For KvutsaTest = 0 To LastRow   'משווה כל שורה המוצגת בבונה זה מול מה שכבר הודפס ליותר מקדימה
                                If (DataGridView1.Rows(KvutsaTest).Cells(KvutsaOpName * 5 + 1).Value = Mid(TxtToBeTransferredToGrid, NoOfKvutza, 1)) _
                                    And (DataGridView1.Rows(KvutsaTest).Cells(KvutsaOpName * 5 + 2).Value = Mid(txtToTestPreviousKvutza, OnestringInY, 1)) Then
                                    KvutsaTest = LastRow    'pair already listed
                                    GoTo NextPair
                                End If
                            Next KvutsaTest
                            '-----------
                            If (LastRow <= FirstBlank + 1) Then
                                LastRow = FirstBlank
                                DataGridView1.RowCount() = LastRow + 2
                            End If
                            '---- set one row
                            DataGridView1.Rows(FirstBlank).Cells(KvutsaOpName * 5 + 1).Value = Mid(TxtToBeTransferredToGrid, NoOfKvutza, 1)
                            DataGridView1.Rows(FirstBlank).Cells(KvutsaOpName * 5 + 2).Value = Mid(txtToTestPreviousKvutza, OnestringInY, 1)

                            DataGridView1.Rows(FirstBlank).Cells(KvutsaOpName * 5 + 0).Value = " "      'הגדלה
                            DataGridView1.Rows(FirstBlank).Cells(KvutsaOpName * 5 + 3).Value = " "      'הקטנה
                            FirstBlank += 1
NextPair:
                        Next OnestringInY
                    Next NoOfKvutza
                End If

                ' Each column pair looks for its own first blank row in its own block.
                FirstBlank = 0

                KvutsaOpName += 1   'Counting opname or any other kvutza to take kavoz into account

            Next OneKvutzaInXY


            '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
            '-- Set the Checkbox on the screen again
            '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&

            NoOfKvutza = 1
            OneKvutzaInXY = 0

            For Each ctl As Control In Me.Controls
                If ctl.GetType Is GetType(checkboxC) Then
                    OneKvutzaInXY += 1  'הגדלת מונה
                    If OneKvutzaInXY > MaxCheckboxInAKvutza Then NoOfKvutza += 1 : OneKvutzaInXY = 1 'מאפסים מונה פנימי - עוברים למערך הבא
                    Dim CB As checkboxC = CType(ctl, checkboxC)     '&&&&&&&&&&

                    ' Only the first 8 columns of the first 10 rows are written back. Boxes
                    ' outside that area keep their state.
                    If OneKvutzaInXY <= 8 And NoOfKvutza <= 10 Then
                        If XYmarks(OneKvutzaInXY, NoOfKvutza) = 0 Then CB.Checked() = False  'children
                    End If
                End If
            Next '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
            ' Button2 turning visible marks the first click. Only that click clears Form1 and,
            ' when Form1.Button10 is visible, zeroes FirstTime and send.
            If Button2.Visible() Then Exit Sub

            Form1.clear()
            Form1.Label29.Visible = False   'כיתוב לעבירה בוצעה רמזור בתפעולי 
            Button2.Visible = True
            If Form1.Button10.Visible Then FirstTime = 0 : send = 0 'cancel שליחה למחטה
        End If

    End Sub

    Private Sub Form33_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim NoOfKvutza As Integer
        Dim OneKvutzaInXY As Integer

        Button1.Select()
        ToolTip1.Active = False 'put initiate to off
        For Each ctl As Control In Me.Controls
            If TypeOf (ctl) Is CheckBox Then
                ' TypeOf matches any CheckBox, derived types included. The grid walks count only
                ' controls whose exact type is checkboxC.
                AddHandler ctl.MouseClick, AddressOf MouseClicked
            End If
        Next

        '********************
        '-----------   17/4/06 Sort of menu
        '********************
        DataGridView1.ColumnCount = 14
        DataGridView1.Rows(0).HeaderCell.Style.BackColor = Color.AliceBlue

        ' Steps of 5 name columns 0 to 3, 5 to 8 and 10 to 13. Columns 4 and 9 stay unnamed
        ' between the blocks.
        For NoOfKvutza = 0 To 13 Step 5
            DataGridView1.Columns(NoOfKvutza + 0).Name = "מ"
            DataGridView1.Columns(NoOfKvutza + 1).Name = "ב"
            DataGridView1.Columns(NoOfKvutza + 2).Name = "ח"
            DataGridView1.Columns(NoOfKvutza + 3).Name = "ע"
        Next NoOfKvutza

        '*********
        '-----------------   14/4/06  Sort of Menu
        '*********
        DataGridView1.EnableHeadersVisualStyles = False
        DataGridView1.TopLeftHeaderCell.Style.BackColor = Color.WhiteSmoke
        For NoOfKvutza = 0 To 13
            DataGridView1.Columns(NoOfKvutza).HeaderCell.Style.BackColor = Color.WhiteSmoke
            DataGridView1.Columns(NoOfKvutza).HeaderCell.Style.Font = New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point)
            DataGridView1.Columns(NoOfKvutza).SortMode = DataGridViewColumnSortMode.NotSortable
            DataGridView1.Columns(NoOfKvutza).HeaderCell.Style.ForeColor = Color.Blue
            DataGridView1.Columns(NoOfKvutza).Width = 20
        Next NoOfKvutza

        DataGridView1.DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point)
        DataGridView1.RowHeadersVisible = False
        DataGridView1.EnableHeadersVisualStyles = False
        DataGridView1.TopLeftHeaderCell.Style.BackColor = Color.FromArgb(236, 233, 216)
        '*********
        '-----------------  end of Sort of Menu
        '*********
        Dim RowCount As Integer = 6
        DataGridView1.RowCount() = RowCount
        For NoOfKvutza = 0 To RowCount - 1
            DataGridView1.Rows(NoOfKvutza).Height = 20
        Next NoOfKvutza

        DataGridView1.Select()
        DataGridView1.Rows(0).Cells(0).Selected = False
        BringList()
        PathName = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "PathName", Nothing)
        ' BringList has to run first because it sets FirstScan, the lowest scan number found. Str
        ' puts a space before a positive number and Mid drops it, so 42 gives "bmp42.bmp" and an
        ' empty folder gives "bmp0.bmp".
        FileName = PathName & "\bmp" & Mid(Str(FirstScan), 2) & ".bmp"
        Dim XY_Arrang(50, 1) As Integer
        Dim StringForInteger As String
        Dim HeaderMarker As Integer
        ' ReDim makes fresh arrays, so marks from an earlier load never carry over.
        ReDim XYmarks(50, 50)       'used to open screen
        ReDim WinBig100(9, 99)   'matrix of screen nos by 100
        FreeFl = FreeFile()
        ' Random mode with a record length of 1 makes each record number a byte position counted
        ' from 1. The file must stay writable for the FilePut below.
        FileOpen(FreeFl, FileName, OpenMode.Random, OpenAccess.Default, OpenShare.Default, 1)

        Dim OneChr1Len As String = " "
        ' With fixed length set, each FileGet reads as many bytes as OneChr1Len holds, which is
        ' one. A longer starting value would change every read.
        FileGet(FreeFl, OneChr1Len, 1, True)    'Get one char to test length

        If OneChr1Len <> "B" Then FileName = "" : HeaderMarker = 0 : FileClose(FreeFl) : Exit Sub
        FileGet(FreeFl, OneChr1Len, 2, True)    'Get one char to test length

        If OneChr1Len <> "M" Then FileName = "" : HeaderMarker = 0 : FileClose(FreeFl) : Exit Sub

        StringForInteger = ""
        For NoOfKvutza = 3 To 6
            FileGet(FreeFl, OneChr1Len, NoOfKvutza, True)  'xstring length in byte and 1 char string if exists
            StringForInteger = StringForInteger & OneChr1Len

        Next

        Dim Ptr As Integer
        ' Bytes 3 to 6 are where a BMP header keeps the file size, and every later read is an
        ' offset from this value, so the extra data is expected right after the image.
        Dim FileSize As Integer = CvI(StringForInteger)  'convert string len in character to len in byte and then put in Int
        Ptr = FileSize + 1
        FileGet(FreeFl, OneChr1Len, Ptr, True)  'String Len is a character and then padded
        HeaderMarker = Asc(OneChr1Len)
        ' Offsets from the file size are: type at +1, version bytes at +2 and +3, X text at +7 to
        ' +15, Y text at +16 to +24, a check byte at +25, 20 characters at +26 to +45 and 38
        ' characters at +48 to +85.
        Ptr = FileSize + 1   'go to after 2 char widths and height are

        VersionChrIn = ""
        For NoOfKvutza = 0 To 1
            Ptr = Ptr + 1
            FileGet(FreeFl, OneChr1Len, Ptr, True)    'Get one char to test length
            VersionChrIn = VersionChrIn & OneChr1Len
            VersionIn(NoOfKvutza) = Asc(OneChr1Len) 'in read
        Next '+2 in general is the version and then start the rest of the string
        Ptr = FileSize + 6   'go to after 2 char widths and height are
        Dim XStringIn As String = ""

        For NoOfKvutza = 1 To 9
            Ptr = Ptr + 1
            FileGet(FreeFl, OneChr1Len, Ptr, True)    'Get one char to test length
            XStringIn = XStringIn & OneChr1Len

        Next

        Ptr = FileSize + 15
        Dim YStringin As String = ""

        For NoOfKvutza = 1 To 9
            Ptr = Ptr + 1
            FileGet(FreeFl, OneChr1Len, Ptr, True)    'Get one char to test length
            YStringin = YStringin & OneChr1Len
        Next
        'Characters of how many screens are in
        Ptr = FileSize + 25
        FileGet(FreeFl, OneChr1Len, Ptr, True)    'Get one char to test length
        If OneChr1Len = Chr256(0) Then
            YStringin = Space(9)    'for decoding the Ystringbybytelen in 0754 compatibilty
        End If
        'Characters of string of  marks in converted to 7 bit 
        Ptr = FileSize + 25
        Dim NoOfScreenInXY As String = ""

        For NoOfKvutza = 1 To 20
            Ptr = Ptr + 1
            FileGet(FreeFl, OneChr1Len, Ptr, True)    'Get one char to test length
            NoOfScreenInXY = NoOfScreenInXY & OneChr1Len
        Next
        Ptr = FileSize + 47
        Dim StringOnXY As String = ""

        For NoOfKvutza = 1 To 38
            Ptr = Ptr + 1
            FileGet(FreeFl, OneChr1Len, Ptr, True)    'Get one char to test length
            StringOnXY = StringOnXY & OneChr1Len
        Next
        Dim WidthInc As Integer
        Dim HeightInc As Integer
        ' Types 1 to 4 and 101 to 104 are folded into 101 to 104, which pick the grid size. Any
        ' other byte gives type 0 and leaves WidthInc and HeightInc at 0.
        If HeaderMarker = 1 Or HeaderMarker = 101 Then
            HeaderMarker = 101
            WidthInc = 26 : HeightInc = 20
        Else
            If HeaderMarker = 2 Or HeaderMarker = 102 Then
                HeaderMarker = 102
                WidthInc = 40 : HeightInc = 30
            Else
                If HeaderMarker = 3 Or HeaderMarker = 103 Then
                    HeaderMarker = 103
                    WidthInc = 21 : HeightInc = 15
                Else
                    If HeaderMarker = 4 Or HeaderMarker = 104 Then
                        HeaderMarker = 104
                        WidthInc = 12 : HeightInc = 11
                    Else
                        HeaderMarker = 0
                    End If
                End If
            End If
        End If

        Ptr = FileSize + 1
        OneChr1Len = Chr256(HeaderMarker)
        ' The normalised type byte is written back into the file, so loading changes it on disk: a
        ' type 1 becomes 101, and an unknown type becomes 0, so its marks are skipped on every
        ' later load.
        FilePut(FreeFl, OneChr1Len, Ptr, True)

        If HeaderMarker Then
            ' Marks start 166 bytes past the image: two 4-byte integers, then HeightInc rows of
            ' WidthInc bytes. With an image of 1000 bytes, the integers sit at 1166 and 1170, and
            ' the 520 marks of type 101 run from 1174 to 1693.
            Ptr = FileSize + 165
            StringForInteger = ""

            For NoOfKvutza = 1 To 4
                Ptr = Ptr + 1
                FileGet(FreeFl, OneChr1Len, Ptr, True) 'input a character
                StringForInteger = StringForInteger & OneChr1Len
            Next

            XY_Arrang(0, 1) = CvI(StringForInteger)

            StringForInteger = ""
            For NoOfKvutza = 1 To 4
                Ptr = Ptr + 1
                FileGet(FreeFl, OneChr1Len, Ptr, True) 'input a character
                StringForInteger = StringForInteger & OneChr1Len
            Next
            XY_Arrang(HeightInc, 1) = CvI(StringForInteger)

            ' A zero byte leaves the box unticked, and any other byte ticks it.
            For NoOfKvutza = 1 To HeightInc
                For OneKvutzaInXY = 1 To WidthInc
                    Ptr = Ptr + 1
                    FileGet(FreeFl, OneChr1Len, Ptr, True) 'input a character
                    If OneChr1Len = Chr256(0) Then
                        XYmarks(OneKvutzaInXY, NoOfKvutza) = 0
                    Else
                        XYmarks(OneKvutzaInXY, NoOfKvutza) = -1
                    End If
                Next
            Next
        End If

        Dim GridRows As Integer = 0    'if type 4 then get 9 strings of 100 characters each
        ' The pointer carries on from the last mark byte, so the nine blocks, each one count byte
        ' plus 100 value bytes (909 bytes in all), must follow the marks directly.
        If HeaderMarker = 4 Or HeaderMarker = 104 Then
            For OneKvutzaInXY = 1 To 9    'Must be 999 but then interference
                Ptr = Ptr + 1
                FileGet(FreeFl, OneChr1Len, Ptr, True) 'input a character
                TozLeKvutsa(OneKvutzaInXY) = Asc(OneChr1Len)

                If TozLeKvutsa(OneKvutzaInXY) > GridRows Then GridRows = TozLeKvutsa(OneKvutzaInXY)
                For NoOfKvutza = 0 To 99
                    Ptr = Ptr + 1
                    FileGet(FreeFl, OneChr1Len, Ptr, True) 'input a character
                    ' Val of a single character gives its digit, or 0 for anything that is not a
                    ' digit.
                    WinBig100(OneKvutzaInXY, NoOfKvutza) = Val(OneChr1Len) 'write to array of screens
                Next
            Next
        End If
        ' The grid keeps at least 6 rows even when every count is lower or no blocks were read.
        If GridRows < 6 Then GridRows = 6
        DataGridView1.RowCount() = GridRows
        For NoOfKvutza = 0 To GridRows - 1     'comes after no 1
            DataGridView1.Rows(NoOfKvutza).Height = 20
        Next NoOfKvutza
        ' The groups read go back into the grid, from which UpdateData writes them again.
        For OneKvutzaInXY = 0 To 2
            For NoOfKvutza = 0 To TozLeKvutsa(OneKvutzaInXY * 3 + 1) - 1
                DataGridView1.Rows(NoOfKvutza).Cells(OneKvutzaInXY * 5 + 0).Value = " "
                DataGridView1.Rows(NoOfKvutza).Cells(OneKvutzaInXY * 5 + 1).Value = CStr(WinBig100(OneKvutzaInXY * 3 + 1, NoOfKvutza))
                DataGridView1.Rows(NoOfKvutza).Cells(OneKvutzaInXY * 5 + 2).Value = CStr(WinBig100(OneKvutzaInXY * 3 + 2, NoOfKvutza))
                DataGridView1.Rows(NoOfKvutza).Cells(OneKvutzaInXY * 5 + 3).Value = IIf(WinBig100(OneKvutzaInXY * 3 + 3, NoOfKvutza), "+", " ")
            Next
        Next
        FileClose(FreeFl)

        '--------------
        'Load form with XYmarks
        '--------------
        'put stuff on screen
        NoOfKvutza = 1  ' after the line  discInitiate , this keeps Y screens
        OneKvutzaInXY = 0

        For Each ctl As Control In Me.Controls
            If ctl.GetType() Is GetType(checkboxC) And WidthInc > 0 Then
                OneKvutzaInXY += 1
                ' On load each row holds WidthInc boxes taken in Me.Controls order, so that order
                ' decides which box shows which mark. With type 0, WidthInc is 0 and no box is
                ' loaded.
                If OneKvutzaInXY > WidthInc Then NoOfKvutza += 1 : OneKvutzaInXY = 1
                If XYmarks(OneKvutzaInXY, NoOfKvutza) Then
                    Dim CB As checkboxC = CType(ctl, checkboxC)
                    CB.Checked() = True
                End If
            End If
        Next

    End Sub

    Sub BringList()
        Dim LenOfName As Integer
        Dim Listbox1 As String

        PathName = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "PathName", Nothing)
        LastScan = -1000000
        FirstScan = 1000000
        NoOffFiles = 0
        ' DoEvents lets pending window messages, and so other handlers, run while the folder is
        ' read.
        Application.DoEvents()
        ' Get a list of the bmp files and keep the first and last scan numbers.
        Listbox1 = Dir(PathName & "\bmp*.bmp", vbNormal)

        ' With no matching file at all, FirstScan becomes 0. If files exist but none pass the name
        ' test, FirstScan stays 1000000.
        If Listbox1 = "" Then FirstScan = 0 : Exit Sub

        LenOfName = InStr(Listbox1, ".")

        ' A name counts only if it starts with "bmp", has its dot at position 5 or later and an
        ' extension starting with "bmp". "bmp17.bmp" has its dot at 6 and yields 17.
        If Mid(Listbox1, 1, 3) <> "bmp" Or LenOfName < 5 Or Mid(Listbox1, LenOfName + 1, 3) <> "bmp" Then GoTo NewNameRead

        If Val(Mid(Listbox1, 4, LenOfName - 4)) > LastScan Then LastScan = Val(Mid(Listbox1, 4, LenOfName - 4))
        If Val(Mid(Listbox1, 4, LenOfName - 4)) < FirstScan Then FirstScan = Val(Mid(Listbox1, 4, LenOfName - 4))

        NoOffFiles = NoOffFiles + 1 'now after the first file

NewNameRead:
        Application.DoEvents()
        Listbox1 = Dir()
        While Listbox1 <> ""
            LenOfName = InStr(Listbox1, ".")

            If Mid(Listbox1, 1, 3) <> "bmp" Or LenOfName < 5 Or Mid(Listbox1, LenOfName + 1, 3) <> "bmp" Then GoTo NewNameReb

            If Val(Mid(Listbox1, 4, LenOfName - 4)) > LastScan Then LastScan = Val(Mid(Listbox1, 4, LenOfName - 4))
            If Val(Mid(Listbox1, 4, LenOfName - 4)) < FirstScan Then FirstScan = Val(Mid(Listbox1, 4, LenOfName - 4))

            NoOffFiles = NoOffFiles + 1
NewNameReb:
            Application.DoEvents()
            Listbox1 = Dir()
        End While

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub


End Class
