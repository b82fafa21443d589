' The scanned pages of the tests: 24-bit bottom-up BMPs, 1240 pixels wide at 150 dpi (5906 pixels
' per metre), white, with black boxes where cordinat looks for the marks of a form.
Imports System.Reflection

Public Module Pages
    Public Const Long150 As Integer = 886   ' rows of a 150 mm scan
    Public Const Short130 As Integer = 768  ' rows of a 130 mm scan, under 135 mm

    ' Boxes (column, row from the top, width, height, in pixels) of each form: 52 is two blocks
    ' 104 mm apart near the top, 66 a bar code of 14 places left of the middle; 0 is blank.
    Public Function Marks(form As Integer) As Rectangle()
        Select Case form
            Case 52
                Return {New Rectangle(100, 24, 12, 24), New Rectangle(714, 30, 12, 12)}
            Case 66 ' 10011000000001: the start block, then places 3, 4 and 13
                Return {New Rectangle(10, 80, 20, 20), New Rectangle(122, 80, 7, 12), New Rectangle(160, 80, 7, 12), New Rectangle(485, 80, 7, 12)}
            Case Else
                Return {}
        End Select
    End Function

    Public Sub Page(file As String, rows As Integer, form As Integer)
        Const width As Integer = 1240, rowBytes As Integer = width * 3
        Dim size As Integer = 54 + rowBytes * rows
        Dim bmp(size - 1) As Byte
        Dim header As Integer() = {size, 0, 54, 40, width, rows, &H180001, 0, rowBytes * rows, 5906, 5906, 0, 0}
        bmp(0) = Asc("B")
        bmp(1) = Asc("M")
        For i As Integer = 0 To header.Length - 1
            BitConverter.GetBytes(header(i)).CopyTo(bmp, 2 + i * 4)
        Next
        For i As Integer = 54 To size - 1
            bmp(i) = 255
        Next
        For Each box As Rectangle In Marks(form)
            For row As Integer = box.Top To box.Bottom - 1
                Array.Clear(bmp, size - row * rowBytes + (box.Left - 1) * 3, box.Width * 3)
            Next
        Next
        IO.File.WriteAllBytes(file, bmp)
    End Sub

    ' Turbo04Tests.exe page FILE ROWS FORM writes a page; else see Run.Main.
    <STAThread>
    Public Sub Main(args As String())
        If args.Length = 4 AndAlso args(0) = "page" Then
            Page(args(1), CInt(args(2)), CInt(args(3)))
        Else
            Run.Main(args)
        End If
    End Sub
End Module
