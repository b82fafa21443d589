' Handles this form's buttons and the hover help on its labels. Hovering a listed label copies
' that label's ToolTip1 text into Label93 and shows Label93 at an offset from the label, unless
' Explains is 0; leaving the label hides it again. Button5 compares today's date with the stored
' off date, saves a status code in the registry, and then either shows Form30 or calls
' Form1.PrintPais2. Button7 sets up Form1's picture boxes and fills the print form while this form
' minimizes, and the other buttons open or close Form20, Form41 and Form45.
Partial Public Class Form35
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These labels are declared WithEvents so that the Handles clauses below can attach the hover
    ''' handlers to them.
    ''' </summary>
    Friend WithEvents Label348 As System.Windows.Forms.Label
    Friend WithEvents Label347 As System.Windows.Forms.Label
    Friend WithEvents Label346 As System.Windows.Forms.Label
    Friend WithEvents Label335 As System.Windows.Forms.Label
    Friend WithEvents Label351 As System.Windows.Forms.Label
    Friend WithEvents Label369 As System.Windows.Forms.Label
    Friend WithEvents Label350 As System.Windows.Forms.Label

    ''' <summary>
    ''' Every label shares Label93 as a single help panel, so only one explanation is visible at a
    ''' time. When Explains is 0, hovering does nothing.
    ''' </summary>
    Private Sub label346_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label346.MouseEnter
        If Explains = 0 Then Exit Sub
        Label93.Text = ToolTip1.GetToolTip(Label346)
        ' The X offset differs for each label so that the panel fits beside that label. Here it
        ' starts 290 pixels to the left and 20 pixels below the label's top.
        Label93.Location = New Point(Label346.Location.X - 290, Label346.Location.Y + 20)
        Label93.Show()
    End Sub

    Private Sub label346_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label346.MouseLeave
        ' The leave handlers hide the panel even when Explains is 0, which is harmless because the
        ' panel was never shown.
        Label93.Hide()
    End Sub

    Private Sub label347_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label347.MouseEnter
        If Explains = 0 Then Exit Sub
        Label93.Text = ToolTip1.GetToolTip(Label347)
        Label93.Location = New Point(Label347.Location.X - 280, Label347.Location.Y + 20)
        Label93.Show()
    End Sub

    Private Sub label347_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label347.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub label348_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label348.MouseEnter
        If Explains = 0 Then Exit Sub
        Label93.Text = ToolTip1.GetToolTip(Label348)
        Label93.Location = New Point(Label348.Location.X - 400, Label348.Location.Y + 20)
        Label93.Show()
    End Sub

    Private Sub label348_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label348.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub label335_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label335.MouseEnter
        If Explains = 0 Then Exit Sub
        Label93.Text = ToolTip1.GetToolTip(Label335)
        Label93.Location = New Point(Label335.Location.X - 100, Label335.Location.Y + 25)
        Label93.Show()
    End Sub

    Private Sub label335_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label335.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub label350_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label350.MouseEnter
        If Explains = 0 Then Exit Sub
        Label93.Text = ToolTip1.GetToolTip(Label350)
        Label93.Location = New Point(Label350.Location.X - 90, Label350.Location.Y + 20)
        Label93.Show()
    End Sub

    Private Sub label350_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label350.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub label351_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label351.MouseEnter
        If Explains = 0 Then Exit Sub
        Label93.Text = ToolTip1.GetToolTip(Label351)
        Label93.Location = New Point(Label351.Location.X - 300, Label351.Location.Y + 20)
        Label93.Show()
    End Sub

    Private Sub label351_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label351.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub label369_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label369.MouseEnter
        If Explains = 0 Then Exit Sub
        Label93.Text = ToolTip1.GetToolTip(Label369)
        Label93.Location = New Point(Label369.Location.X - 150, Label369.Location.Y + 17)
        Label93.Show()
    End Sub

    Private Sub label369_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label369.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub label381_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label381.MouseEnter
        If Explains = 0 Then Exit Sub
        Label93.Text = ToolTip1.GetToolTip(Label381)
        ' Unlike the other labels, this one places the panel 150 pixels above the label instead of
        ' below it.
        Label93.Location = New Point(Label381.Location.X - 150, Label381.Location.Y - 150)
        Label93.Show()
    End Sub

    Private Sub label381_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label381.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub label9_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label9.MouseEnter
        If Explains = 0 Then Exit Sub
        Label93.Text = ToolTip1.GetToolTip(Label9)
        Label93.Location = New Point(Label9.Location.X - 471, Label9.Location.Y + 20)
        Label93.Show()
    End Sub

    Private Sub label9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label9.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' The button stays disabled and Busy stays -1 while Form20 is being shown or closed. Both
        ' branches restore the button and set Busy back to 0.
        Button8.Enabled = False
        Busy = -1
        If Form20.Visible Then
            Form20.Close()
            Button8.Enabled = True
            Busy = 0
            Exit Sub
        Else
            Form20.Show()
            Button8.Enabled = True
            Busy = 0
            Exit Sub
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The handler does nothing when Terminal holds this value.
        If Terminal = 14000001 Then Exit Sub
        Dim Dt As String
        ' DateString returns MM-dd-yyyy, so characters 9 and 10 are the last two digits of the
        ' year, 1 and 2 are the month, and 4 and 5 are the day.
        Dt = DateString()
        YearNow = Val(Mid(Dt, 9, 2))
        MonthNow = Val(Mid(Dt, 1, 2))
        DayNow = Val(Mid(Dt, 4, 2))
        DayNowIn2YearsLoto = 365 + DaysMonth(MonthNow) + DayNow
        ' Each year between YearNow and YearOff adds 365 days to the off value. The extra 365 is
        ' also added to today's value, so both days are counted on the same scale.
        DayOffIn2YearsLoto = 365 + ((YearOff - YearNow) * 365) + DaysMonth(MonthOff) + DayOff
        ' Past the off day, code 5 is saved under B, WrongDir is set to -1 and value A is cleared.
        ' As an example, if the off value is 500, then 501 or more gives code 5.
        If DayNowIn2YearsLoto > DayOffIn2YearsLoto Then
            Com12Inf = 5
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\DALNENIX\001", "B", Com12Inf)

            WrongDir = -1
            DateTimeCode = ""
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\DALNENIX\001", "A", DateTimeCode)
        Else
            ' From 486 to 500 in that example, the date is inside the 15-day warning window and
            ' code 4 is saved.
            If DayNowIn2YearsLoto > (DayOffIn2YearsLoto - 15) And DayNowIn2YearsLoto <= DayOffIn2YearsLoto Then
                Com12Inf = 4
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\DALNENIX\001", "B", Com12Inf)
            Else
                ' At 485 or less, the date is before the window, and a saved code of 4 or 11 is
                ' reset to 0.
                If Com12Inf = 4 Or Com12Inf = 11 Then
                    Com12Inf = 0
                    My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\DALNENIX\001", "B", Com12Inf)
                End If
            End If
        End If

        ' Any nonzero WrongDir, including the -1 set above on expiry, shows Form30 with the
        ' numbered message and stops before printing.
        If WrongDir Then
            Form30.Show()
            Com12Inf = 17
            If Com12Inf Then
                Form30.Label3.Text = "שגיאה" & Str(Com12Inf)
            Else
                Form30.Label3.Text = ""
            End If
            Exit Sub
        End If

        ' Printing is set to 0 before Form1.PrintPais2 is called.
        Printing = 0
        Form1.PrintPais2()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' A second click while Form36 is open only closes it.
        If Form36.Visible Then Form36.Close() : Exit Sub
        Form1.PictureBox1.Visible = False
        Form1.PictureBox2.Visible = False
        ' PictureBox2 gets a fixed position and size of 500 by 676 before Form1.FillFormToPrint
        ' runs.
        Form1.PictureBox2.Location = New Point(210, 22)
        Form1.PictureBox2.Size = New Size(500, 676)

        Form36.Show()
        ' The three Loto colour values are zeroed after Form36 is shown and before the print form
        ' is filled.
        LotoBlue = 0 : LotoGreen = 0 : LotoRed = 0
        Form1.FillFormToPrint()
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If Not Form41.Visible Then
            Form41.Show()
        Else
            Form41.Close()
        End If
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Form51 is closed first, whether Form45 is then being opened or closed.
        If Form51.Visible Then Form51.Close()
        If Not Form45.Visible Then
            Form45.Show()
        Else
            Form45.Close()
        End If
    End Sub

End Class
