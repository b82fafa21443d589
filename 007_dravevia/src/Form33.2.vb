' Reads a fixed-length text field from a binary file, and handles two buttons. BringNamesFromFiles
' turns the number in the file name into a padded prefix. It then reads a four-byte start offset,
' decoded by CvI, and copies 165 bytes from that offset. Button3 clears every checkboxC, then
' checks each one in turn while counting them into columns of 12. Button2 raises the shared Busy
' flag, resets the other forms and starts Tmr1. It then keeps messages flowing for about three
' seconds before lowering the flag.
Partial Public Class Form33
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Dim FreeFl As Integer
    ''' <summary>
    ''' Folder that MyFile is joined to; it must be set before BringNamesFromFiles runs.
    ''' </summary>
    Dim PathName As String

    Sub BringNamesFromFiles(ByVal MyFile As String)
        Dim OneChar As String
        Dim SizeChars As String
        Dim NumberPrefix As String

        Dim j As Integer
        Dim DOTplace As Integer
        Dim FirstLine As Integer
        Dim i As Integer
        Dim str1 As String

        ' The digits run from the fourth character up to the first dot, e.g. "abc50012.dat" gives
        ' "50012", then 12, which Str returns as " 12".
        DOTplace = InStr(MyFile, ".")
        str1 = Mid$(MyFile, 4, DOTplace - 4)
        str1 = Str(Val(str1) - 50000)

        str1 = Space(6 - Len(str1)) + str1

        NumberPrefix = ""
        ' Each space is doubled and a minus sign gets a leading space, so "    12" becomes eight
        ' spaces then "12".
        For j = 1 To 6
            If Mid$(str1, j, 1) = " " Then
                NumberPrefix = NumberPrefix & "  "
            ElseIf Mid$(str1, j, 1) = "-" Then
                NumberPrefix = NumberPrefix & " -"
            Else
                NumberPrefix = NumberPrefix & Mid$(str1, j, 1)

            End If
        Next j

        FreeFl = FreeFile()
        ' A record length of 1 makes every record number a one-based byte position.
        FileOpen(FreeFl, PathName & "\" & MyFile, OpenMode.Random, , , 1)

        OneChar = " "
        SizeChars = ""
        ' Bytes 3 to 6 hold the field's start offset.
        For j = 3 To 6

            FileGet(FreeFl, OneChar, j, True)
            SizeChars = SizeChars & OneChar
        Next j

        FirstLine = CvI(SizeChars)
        i = FirstLine

        ' The buffer is pre-sized so that the Mid$ assignment can replace characters in place.
        str1 = Space(165)

        For j = 1 To 165

            ' Incrementing first makes the field start at record FirstLine + 1, so FirstLine acts as
            ' a zero-based byte offset.
            i = i + 1
            FileGet(FreeFl, OneChar, i, True)
            Mid$(str1, j, 1) = OneChar

        Next j
        FileClose(FreeFl)
    End Sub

    Private Function CvI(ByRef dat4 As String) As Integer
        Dim byte1 As Integer, byte2 As Integer, byte3 As Integer, byte4 As Integer
        byte1 = Asc(Mid$(dat4, 1, 1))
        byte2 = Asc(Mid$(dat4, 2, 1))
        byte3 = Asc(Mid$(dat4, 3, 1))
        byte4 = Asc(Mid$(dat4, 4, 1))
        ' Bytes combine low byte first, e.g. 16,1,0,0 gives 272.
        CvI = byte1 + byte2 * 256 + byte3 * 65536 + byte4 * 16777216
    End Function

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        For Each cnt As Control In Me.Controls
            If cnt.GetType Is GetType(checkboxC) Then
                Dim chbN As checkboxC = cnt
                chbN.Checked = False

            End If

        Next
        ' k counts columns and j the position in the column, which goes back to 1 after 12.
        Dim k As Integer = 1
        Dim j As Integer = 0
        Dim Col As Integer = 12
        For Each cnt As Control In Me.Controls


            If cnt.GetType Is GetType(checkboxC) Then
                j += 1
                If j > Col Then
                    k += 1
                    j = 1

                End If
                Dim chbN As checkboxC = cnt
                chbN.Checked = True
                MsgBox(j)
            End If

        Next
        MsgBox("סוף")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim x As Single
        Busy = -1
        Label1.Text = ""
        Button2.Visible = False
        If Form32.Visible Then Form32.Close()
        Form1.clear()
        UpdateData()

        ' Lets the cleared forms repaint before the timer starts.
        System.Windows.Forms.Application.DoEvents()
        System.Windows.Forms.Application.DoEvents()
        Tmr1.Interval = 100
        Tmr1.Start()
        ' Timer restarts at zero at midnight, so waiting past it keeps the three-second deadline
        ' reachable.
        While TimeOfDay > #11:59:55 PM#


            System.Windows.Forms.Application.DoEvents()
        End While
        x = DateAndTime.Timer + 3
        While DateAndTime.Timer <= x

            System.Windows.Forms.Application.DoEvents()
        End While
        Busy = 0
    End Sub
End Class
