' 007_dravevia's Lotto editor Form35 (Lotto, Double Lotto, 777, Keno; type 16) on bmp50002 of
' turbo06, its printing (to the stand-in printer's page c:\turbo\print.png) and Form51's check of
' a result.
Imports dravevia
Imports Microsoft.Win32

Public Class LottoTests
    Const Program As String = "c:\turbo\bmp\bmp50002.bmp"

    ' The main window with bmp50002 the top program, opened by it in Form35.
    Private Shared Function Editor() As Form35
        DraveviaTests.Programs().Show()
        File.Move("c:\turbo\bmp\bmp50001.bmp", "c:\turbo\bmp\svd50001.bmp")
        File.WriteAllText("c:\turbo\NewBmp", "")
        DraveviaTests.Pump(1500)
        Return dravevia.My.MyProject.Forms.Form35
    End Function

    ' The check box of column col, row row: Form35 counts them in Controls order, 32 a row.
    Private Shared Function Box(f As Form35, col As Integer, row As Integer) As CheckBox
        Return f.Controls.OfType(Of checkboxC)().ElementAt((row - 1) * 32 + col - 1)
    End Function

    ' The program's record: the type byte, then the 13 rows of 32 marks from byte 174 on.
    Private Shared Function Record() As (Type As Byte, Marks As Byte())
        Dim b As Byte() = File.ReadAllBytes(Program)
        Dim size As Integer = BitConverter.ToInt32(b, 2)
        Return (b(size), b.Skip(size + 173).Take(13 * 32).ToArray())
    End Function

    Private Shared Function Mark(marks As Byte(), col As Integer, row As Integer) As Byte
        Return marks((row - 1) * 32 + col - 1)
    End Function

    ' A number ticked and row 12's first box (7 numbers at random) ask for 7 numbers: refresh
    ' keeps the 2 ticked, draws 5 more and writes them back; row 12 is not kept.
    <Fact>
    Public Sub RefreshFillsRow12sCountAtRandomAndWritesTheRecord()
        Dim f As Form35 = Editor()
        Assert.True(Box(f, 27, 1).Checked)
        Assert.True(Box(f, 11, 2).Checked)
        DraveviaTests.Click(Box(f, 12, 2))
        DraveviaTests.Click(Box(f, 1, 12))
        DraveviaTests.Press(f.Button2, 500)
        Dim rec = Record()
        Assert.Equal(116, rec.Type)
        Dim numbers = From row In Enumerable.Range(2, 7) From col In Enumerable.Range(11, 10) Where Mark(rec.Marks, col, row) = 1 Select (row - 2) * 10 + col - 10
        Assert.Equal(7, numbers.Count())
        Assert.Contains(1, numbers)
        Assert.Contains(2, numbers)
        Assert.All(numbers, Sub(n) Assert.InRange(n, 1, 37))
        Assert.Equal(0, Mark(rec.Marks, 1, 12))
        Assert.Equal(1, Mark(rec.Marks, 27, 1))
        ' The main window opened the refreshed program again, with its marks.
        f = dravevia.My.MyProject.Forms.Form35
        Assert.True(f.Visible)
        Assert.Equal(7, f.Controls.OfType(Of checkboxC)().Where(Function(c) c.Checked And c.Top > 100 And c.Top < 330 And c.Left > 240 And c.Left < 480).Count())
    End Sub

    ' A game is one choice of row 1: Double Lotto takes the place of Lotto. The change offers the
    ' refresh and takes the printing away.
    <Fact>
    Public Sub OneGameOfRow1IsMarked()
        Dim f As Form35 = Editor()
        Assert.True(f.Button5.Visible And f.Button6.Visible And f.Button7.Visible)
        Assert.False(f.Button2.Visible)
        DraveviaTests.Click(Box(f, 22, 1))
        Assert.True(Box(f, 22, 1).Checked)
        Assert.False(Box(f, 27, 1).Checked)
        Assert.Equal({0, -1}, {XYmarks(27, 1), XYmarks(22, 1)})
        Assert.True(f.Button2.Visible)
        Assert.False(f.Button5.Visible Or f.Button6.Visible Or f.Button7.Visible)
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheFormAndItsRecord()
        Dim f As Form35 = Editor()
        DraveviaTests.Press(f.Button4)
        Assert.DoesNotContain(f.Controls.OfType(Of checkboxC)(), Function(c) c.Checked)
        Dim rec = Record()
        Assert.Equal(116, rec.Type)
        Assert.All(rec.Marks, Sub(m) Assert.Equal(0, m))
    End Sub

    ' The expiry date has no value here (no start or setting gives it one): printing a form is
    ' refused with error 17, and the expired state is kept under DALNENIX.
    <Fact>
    Public Sub PrintingAFormIsRefusedPastTheExpiryDate()
        Dim f As Form35 = Editor()
        DraveviaTests.Press(f.Button5)
        Dim notice As Form30 = dravevia.My.MyProject.Forms.Form30
        Assert.True(notice.Visible)
        Assert.Equal("שגיאה 17", notice.Label3.Text)
        Assert.Equal(5, Registry.GetValue("HKEY_CURRENT_USER\Software\DALNENIX\001", "B", Nothing))
        Assert.False(File.Exists("c:\turbo\print.png"))
    End Sub

    ' The base program prints as the form with its marks: Lotto and number 1 are black on the
    ' page, Double Lotto is not. The adjustment shows the form in the main window beside Form36.
    <Fact>
    Public Sub BaseProgramPrintsTheFormWithItsMarks()
        Dim f As Form35 = Editor()
        DraveviaTests.Press(f.Button6)
        Using page As New Bitmap("c:\turbo\print.png")
            ' The form fills the page's margins (100 each side) below the title line.
            Dim scale As Single = Math.Min(650 / f.ClientSize.Width, 870 / f.ClientSize.Height)
            Dim ink = Function(col As Integer, row As Integer) page.GetPixel(CInt(100 + (Box(f, col, row).Left + 6) * scale), CInt(130 + (Box(f, col, row).Top + 6) * scale)).ToArgb()
            Assert.Equal(Color.Black.ToArgb(), ink(27, 1))
            Assert.Equal(Color.Black.ToArgb(), ink(11, 2))
            Assert.Equal(Color.White.ToArgb(), ink(22, 1))
        End Using
        DraveviaTests.Press(f.Button7)
        Assert.True(dravevia.My.MyProject.Forms.Form36.Visible)
        Dim main As Form1 = dravevia.My.MyProject.Forms.Form1
        Assert.True(main.PictureBox2.Visible)
        ' In front of the main window's labels and buttons that share its place.
        Assert.DoesNotContain(main.Controls.Cast(Of Control)().TakeWhile(Function(c) c IsNot main.PictureBox2), Function(c) c.Visible AndAlso c.Bounds.IntersectsWith(main.PictureBox2.Bounds))
        Dim preview As Bitmap = main.PictureBox2.Image
        Assert.Contains(Enumerable.Range(0, preview.Width), Function(x) Enumerable.Range(0, preview.Height).Any(Function(y) preview.GetPixel(x, y).ToArgb() = Color.Black.ToArgb()))
    End Sub

    ' Form51 checks winning numbers 1 and 5 against the program's base number 1.
    <Fact>
    Public Sub ResultIsCheckedAgainstTheProgramsNumbers()
        Editor()
        Dim check As Form51 = dravevia.My.MyProject.Forms.Form51
        check.Show()
        Dim boxes = check.Controls.OfType(Of checkboxC)().ToArray()
        boxes(0).Checked = True
        boxes(4).Checked = True
        DraveviaTests.Press(check.Button1)
        Assert.True(check.DataGridView1.Visible)
        Assert.Equal({"1", "", "V"}, check.DataGridView1.Rows(0).Cells.Cast(Of DataGridViewCell)().Select(Function(c) CStr(c.Value)))
        Assert.Equal({"2", "1", "1", "0"}, check.DataGridView2.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(1).Value)))
    End Sub
End Class
