' Form33, the WinnerBig editor (type 4): pairs of marked rows become grid rows of their group, and
' refresh and clear write the marks and the groups back into the program's record.
Imports dravevia

Public Class WinnerBigTests
    Const Bmp As String = "c:\turbo\bmp\"

    ' The byte at offset n after the image of the program.
    Private Shared Function RecordByte(n As Integer) As Byte
        Dim b As Byte() = File.ReadAllBytes(Bmp & "bmp50000.bmp")
        Return b(BitConverter.ToInt32(b, 2) + n - 1)
    End Function

    <Fact>
    Public Sub MarkedPairsBecomeGroupRowsAndAreWrittenBack()
        Dim main As Form1 = DraveviaTests.Programs()
        Dim b As Byte() = File.ReadAllBytes(Bmp & "bmp50003.bmp").Concat(New Byte(9999) {}).ToArray()
        ' A WinnerBig slip with no marks: type 4, the header kept, the rest blank.
        Dim size As Integer = BitConverter.ToInt32(b, 2)
        b(size) = 4
        Array.Clear(b, size + 173, b.Length - size - 173)
        File.WriteAllBytes(Bmp & "bmp50000.bmp", b)
        main.Show()
        File.WriteAllText("c:\turbo\NewBmp", "")
        DraveviaTests.Pump(1500)
        Dim editor As Form33 = dravevia.My.MyProject.Forms.Form33
        Assert.True(editor.Visible)
        Dim boxes As checkboxC() = editor.Controls.OfType(Of checkboxC)().ToArray()
        ' The boxes come twelve rows a column: row 8 of column 3 and row 7 of column 5 are a pair
        ' of group 0, the digits 2 and 4: the second click moves them into the grid.
        DraveviaTests.Click(boxes(2 * 12 + 7))
        Assert.Equal(Nothing, editor.DataGridView1.Rows(0).Cells(1).Value)
        DraveviaTests.Click(boxes(4 * 12 + 6))
        Assert.Equal("2", editor.DataGridView1.Rows(0).Cells(1).Value)
        Assert.Equal("4", editor.DataGridView1.Rows(0).Cells(2).Value)
        Assert.False(boxes(2 * 12 + 7).Checked Or boxes(4 * 12 + 6).Checked)
        Assert.True(editor.Button2.Visible)
        DraveviaTests.Press(editor.Button2, 3500)
        ' The refresh reopens the program from its record, groups in the grid.
        editor = dravevia.My.MyProject.Forms.Form33
        boxes = editor.Controls.OfType(Of checkboxC)().ToArray()
        Assert.Equal("4", editor.DataGridView1.Rows(0).Cells(2).Value)
        ' After the 132 marks: group 0's count and its first digits.
        Assert.Equal(1, RecordByte(174 + 132))
        Assert.Equal(AscW("2"), RecordByte(174 + 133))
        Assert.Equal(AscW("4"), RecordByte(174 + 234))

        ' A lone mark stays on the slip and in the record, beside the group read back; clear drops
        ' marks and groups.
        boxes(0).Checked = True
        DraveviaTests.Press(editor.Button2, 3500)
        editor = dravevia.My.MyProject.Forms.Form33
        Assert.True(editor.Controls.OfType(Of checkboxC)().First().Checked)
        Assert.Equal(1, RecordByte(174))
        Assert.Equal(1, RecordByte(174 + 132))
        DraveviaTests.Press(editor.Button4)
        Assert.Equal(0, RecordByte(174))
        Assert.Equal(0, RecordByte(174 + 132))
    End Sub
End Class
