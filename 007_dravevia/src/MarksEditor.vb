' What the slip editors Form7 and Form9 share: the marks in slip order, a given number a row, as
' the systems screens (Form46, Form49) walk them; refresh (Button2), systems (Button3), Label1.
Public Class MarksEditor
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New Label
    Friend WithEvents Button2 As New Button
    Friend WithEvents Button3 As New Button
    ' The marks a row and the rows: the grid of the slip's record as turbo06 writes it.
    Private MarksX, MarksY As Integer

    Protected Sub New(ByVal Columns As Integer, ByVal Rows As Integer, ByVal Title As String)
        MarksX = Columns : MarksY = Rows
        For y As Integer = 0 To Rows - 1
            For x As Integer = 0 To Columns - 1
                Dim Mark As New checkboxC
                Mark.Location = New Point(10 + x * 22, 10 + y * 22)
                Mark.Size = New Size(18, 18)
                Controls.Add(Mark)
            Next
        Next
        Label1.Name = "Label1"
        Label1.Location = New Point(10, Rows * 22 + 20)
        Label1.Size = New Size(200, 25)
        Button2.Name = "Button2"
        Button2.Location = New Point(220, Rows * 22 + 15)
        Button2.Size = New Size(100, 30)
        Button2.Text = "רענן"
        Button3.Name = "Button3"
        Button3.Location = New Point(330, Rows * 22 + 15)
        Button3.Size = New Size(100, 30)
        Button3.Text = "שיטות"
        Controls.AddRange(New Control() {Label1, Button2, Button3})
        ClientSize = New Size(Math.Max(Columns * 22 + 20, 450), Rows * 22 + 60)
        Text = Title
    End Sub

    ''' <summary>
    ''' Reads the marks into XYmarks and writes them back into the slip's record in FormFileName:
    ''' the header keeps its type and customer and takes this version (bytes 2 and 3), the marks
    ''' go row by row from byte 174 after the image, 1 for a mark and 0 for none.
    ''' </summary>
    Public Sub UpdateData()
        Dim x, y, Size, FreeFl As Integer
        ReDim XYmarks(50, 50)
        x = 0 : y = 1
        For Each Ctrl As Control In Controls
            If Ctrl.GetType Is GetType(checkboxC) Then
                x += 1
                If x > MarksX Then x = 1 : y += 1
                If DirectCast(Ctrl, checkboxC).Checked Then XYmarks(x, y) = -1
            End If
        Next
        If FormFileName = "" Then Exit Sub
        FreeFl = FreeFile()
        FileOpen(FreeFl, FormFileName, OpenMode.Random, , , 1)
        Size = RecordAt(FreeFl)
        FilePut(FreeFl, CStr(VersionChr(0)), Size + 2, True)
        FilePut(FreeFl, CStr(VersionChr(1)), Size + 3, True)
        For y = 1 To MarksY
            For x = 1 To MarksX
                FilePut(FreeFl, CStr(Chr256(IIf(XYmarks(x, y), 1, 0))), Size + 173 + (y - 1) * MarksX + x, True)
            Next
        Next
        FileClose(FreeFl)
    End Sub

    ' The marks of the slip's record into XYmarks and the boxes; a record shorter than the grid
    ' (turbo06's Toto grid of 20 rows) leaves the rest unmarked.
    Private Sub MarksEditor_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Dim x, y, Size, At, FreeFl As Integer, Chr As String = " "
        ReDim XYmarks(50, 50)
        If FormFileName <> "" Then
            FreeFl = FreeFile()
            FileOpen(FreeFl, FormFileName, OpenMode.Random, , , 1)
            Size = RecordAt(FreeFl)
            For y = 1 To MarksY
                For x = 1 To MarksX
                    At = Size + 173 + (y - 1) * MarksX + x
                    If At <= LOF(FreeFl) Then
                        FileGet(FreeFl, Chr, At, True)
                        If Chr <> Chr256(0) Then XYmarks(x, y) = -1
                    End If
                Next
            Next
            FileClose(FreeFl)
        End If
        x = 0 : y = 1
        For Each Ctrl As Control In Controls
            If Ctrl.GetType Is GetType(checkboxC) Then
                x += 1
                If x > MarksX Then x = 1 : y += 1
                DirectCast(Ctrl, checkboxC).Checked = XYmarks(x, y) <> 0
            End If
        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        UpdateData()
    End Sub

    Private Sub MarksEditor_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Form1.DeleteForm()
    End Sub
End Class
