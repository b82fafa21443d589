' Scans for the tests: 24-bit bottom-up BMPs at 150 dpi (5906 pixels a metre) whose size field is
' the file length, drawn with what cordinat looks for. x and y count pixels from 1 at the top left,
' as the program does.
Public Class Page
    ReadOnly Width, Height, Row As Integer
    ReadOnly Bytes() As Byte

    Public Sub New(width As Integer, height As Integer)
        Me.Width = width : Me.Height = height : Row = ((width * 3 + 3) \ 4) * 4
        Bytes = Enumerable.Repeat(CByte(255), 54 + Row * height).ToArray()
        Array.Clear(Bytes, 0, 54)
        Bytes(0) = AscW("B") : Bytes(1) = AscW("M")
        For Each f In {(2, Bytes.Length), (10, 54), (14, 40), (18, width), (22, height), (38, 5906), (42, 5906)}
            BitConverter.GetBytes(f.Item2).CopyTo(Bytes, f.Item1)
        Next
        Bytes(26) = 1 : Bytes(28) = 24
    End Sub

    ' Fills w by h pixels from (x, y) with the colour r, g, b.
    Public Function Box(x As Integer, y As Integer, w As Integer, h As Integer, Optional r As Byte = 0, Optional g As Byte = 0, Optional b As Byte = 0) As Page
        For yy = y To y + h - 1
            For xx = x To x + w - 1
                Dim i As Integer = Bytes.Length - yy * Row + (xx - 1) * 3
                Bytes(i) = b : Bytes(i + 1) = g : Bytes(i + 2) = r
            Next
        Next
        Return Me
    End Function

    ' A pencil mark of 13 by 13 pixels centred on (x, y).
    Public Function Mark(x As Integer, y As Integer) As Page
        Return Box(x - 6, y - 6, 13, 13, 60, 60, 60)
    End Function

    ' A red square of 13 by 13 pixels centred on (x, y): the printed form-number and corner cells.
    Public Function Red(x As Integer, y As Integer) As Page
        Return Box(x - 6, y - 6, 13, 13, 255)
    End Function

    Public Sub Save(file As String)
        IO.File.WriteAllBytes(file, Bytes)
    End Sub

    ' Grid form 1: a top track of 27 column marks and a left track of 21 row marks, 29 pixels
    ' apart from (25, 40); the form number 1 and the corner cell printed red. A cell (x, y) is
    ' centred on the left edge of column mark x and the top edge of row mark y.
    Public Shared Function Grid() As Page
        Dim p As New Page(840, 700)
        For k = 0 To 26
            p.Box(25 + 29 * k, 40, 15, 15)
        Next
        For k = 0 To 20
            p.Box(25, 40 + 29 * k, 15, 15)
        Next
        Return p.Red(GridX(1), GridY(1)).Red(GridX(27), GridY(21))
    End Function

    Public Shared Function GridX(k As Integer) As Integer
        Return 25 + 29 * k
    End Function

    Public Shared Function GridY(k As Integer) As Integer
        Return 40 + 29 * k
    End Function

    ' Coded form 66, bar code 10011000000001: a left track of 8 row marks from row 80, 30 pixels
    ' apart, and the code's dark cells on row 86 (row 0) at the sample columns 20, 125, 163, 488.
    Public Shared Function Coded() As Page
        Dim p As New Page(520, 620)
        For k = 0 To 7
            p.Box(10, 80 + 30 * k, 20, 12)
        Next
        For Each x In {125, 163, 488}
            p.Box(x - 4, 82, 9, 9)
        Next
        Return p
    End Function

    ' The cell centres of form 66: columns 1 to 12 and rows 1 to 7.
    Public Shared ReadOnly CodedX() As Integer = {20, 51, 88, 125, 163, 200, 238, 275, 312, 350, 387, 425, 460}
    Public Shared Function CodedY(k As Integer) As Integer
        Return 86 + 30 * k
    End Function

    ' Winner form 55: the 2 mm by 4 mm block near the top left (its corner is the anchor at (60,
    ' 24)) and the 2 mm block 104 mm to its right; no red marks, so no skew. A page of 1720 rows
    ' (291 mm), as the form is read down to 283.5 mm below the anchor.
    Public Shared Function Winner() As Page
        Return New Page(720, 1720).Box(60, 24, 12, 24).Box(673, 30, 13, 10)
    End Function

    ' A scan of the kind grid (form 1, cell (11, 5) marked), coded (form 66, cell (4, 1) marked),
    ' winner (form 55, programme code 1 in row 4 and no day) or blank.
    Public Shared Function Sample(kind As String) As Page
        Select Case kind
            Case "grid" : Return Grid().Mark(GridX(11), GridY(5))
            Case "coded" : Return Coded().Mark(CodedX(4), CodedY(1))
            Case "winner" : Return Winner().Mark(512, 464)
            Case Else : Return New Page(840, 700)
        End Select
    End Function

    ' Turbo06Tests.exe page FILE KIND writes a scan; else see Run.Main.
    <STAThread>
    Public Shared Sub Main(args As String())
        If args.Length = 3 AndAlso args(0) = "page" Then
            Sample(args(2)).Save(args(1))
        Else
            Run.Main(args)
        End If
    End Sub
End Class
