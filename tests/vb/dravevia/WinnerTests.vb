' 007_dravevia: the Winner Line editor Form58 on bmp50003 (type 5, made by turbo06: game 1 on day
' 3), the week's programme that Form1.Read7wPrograms reads from a server on this machine and
' Form55 shows, and the profits screen Form54.
Imports dravevia
Imports Microsoft.Win32
Imports System.Reflection

Public Class WinnerTests
    Implements IDisposable
    Const Bmp As String = "c:\turbo\bmp\"
    ReadOnly Servers As New List(Of Process)

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each p In Servers
            p.Kill()
        Next
    End Sub

    ' The main window with bmp50003 the top program in flow, open in Form58; the internet is off.
    Private Shared Function Winner() As Form58
        Dim main As Form1 = DraveviaTests.Programs()
        File.Move(Bmp & "bmp50001.bmp", Bmp & "svd50001.bmp")
        File.Move(Bmp & "bmp50002.bmp", Bmp & "svd50002.bmp")
        InterNet = 0 : TimeWinnerData = ""
        main.Show()
        File.WriteAllText("c:\turbo\NewBmp", "")
        DraveviaTests.Pump(1500)
        Return dravevia.My.MyProject.Forms.Form58
    End Function

    ' A click of the mouse as Windows gives it: a check box changes first, then MouseClick.
    Private Shared Sub Click(c As Control)
        If TypeOf c Is CheckBox Then CType(c, CheckBox).Checked = Not CType(c, CheckBox).Checked
        GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
        DraveviaTests.Pump(200)
    End Sub

    ' Form58's mark of game slot n (1 to 32) at position p (1 to 8 marks, 11 to 17 days 7 to 1).
    Private Shared Function Mark(f As Form58, n As Integer, p As Integer) As CheckBox
        Return f.Controls.Cast(Of Control)().Where(Function(c) c.GetType() Is GetType(checkboxC)).Cast(Of CheckBox)()(40 + (n - 1) * 18 + If(p > 10, p - 3, p - 1))
    End Function

    ' The record's byte of game slot n at position p, as UpdateData writes it.
    Private Shared Function Stored(n As Integer, p As Integer) As Byte
        Dim b As Byte() = File.ReadAllBytes(Bmp & "bmp50003.bmp")
        Return b(BitConverter.ToInt32(b, 2) + 173 + 40 + (n - 1) * 20 + If(p > 17, p - 21, p - 1))
    End Function

    <Fact>
    Public Sub ChangedMarksAreWrittenBackAndClearEmptiesTheSlip()
        Dim f As Form58 = Winner()
        Assert.Equal("1 ", f.Label33.Text)
        Assert.Equal("#", f.Label34.Text)
        Assert.True(Mark(f, 1, 15).Checked)
        Click(Mark(f, 1, 8))
        DraveviaTests.Press(f.Button2, 4000)
        Assert.Equal(1, Stored(1, 8))
        Assert.Equal(1, Stored(1, 9))
        ' The window opened again on the record holds the mark.
        f = dravevia.My.MyProject.Forms.Form58
        Assert.True(Mark(f, 1, 8).Checked)
        DraveviaTests.Press(f.Button4, 4000)
        Assert.Equal(0, Stored(1, 8))
        Assert.Equal(0, Stored(1, 9))
        Assert.Equal("#", dravevia.My.MyProject.Forms.Form58.Label33.Text)
    End Sub
End Class
