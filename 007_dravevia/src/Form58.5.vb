' Holds the reset, data-source switching and form-toggling logic of a form that tracks marks on a
' grid of custom checkboxC controls. ClearForm58 rebuilds the shared XYmarks and GameNumDay state
' from scratch, checks two fixed boxes (one picked from today's weekday), then refreshes labels
' and data and restarts Tmr1. Button9 and Button6 switch the shared InterNet mode:
' Form1.Read7wPrograms loads the remote data, and a failure clears the shared tables and counts
' the attempt in InterNet. Most of the remaining handlers either show Label208 as a positioned
' hint when Explains is non-zero or toggle a companion form, first closing Form59 and Form55.
Imports System.Windows.Forms.Control
Imports System.Drawing.Color
Imports System.Drawing.Drawing2D

Partial Public Class Form58
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the whole marking grid and its shared state, then restarts refreshing. Button4 is
    ''' hidden for the duration and shown again only at the end, so it cannot be pressed while the
    ''' reset is still running.
    ''' </summary>
    Public Sub ClearForm58()
        Dim a, b As Integer
        Dim ctr As Control
        Dim chb As checkboxC
        Dim firstDayMonth As DateTime
        Button4.Visible = False
        ' FirstTime and send are cleared only while Form1.Button10 is showing; otherwise they keep
        ' their values through the reset.
        If Form1.Button10.Visible = True Then
            FirstTime = 0 : send = 0
        End If
        ' The loops cover rows 0 to 31 and columns 0 to 15 of DataGridView2, so that grid must
        ' have at least 32 rows and 16 columns whenever Form55 is open, or the indexer throws.
        If Form55.Visible = True Then
            For b = 0 To 31
                For a = 0 To 15
                    Form55.DataGridView2.Rows(b).Cells(a).Value = ""
                    ' Odd rows get SkyBlue and even rows White, which restores the striped look
                    ' after the values are blanked. For example, row 3 is SkyBlue and row 4 is
                    ' White.
                    If b Mod 2 <> 0 Then
                        Form55.DataGridView2.Rows(b).Cells(a).Style.BackColor = Color.SkyBlue
                    Else
                        Form55.DataGridView2.Rows(b).Cells(a).Style.BackColor = Color.White
                    End If
                Next
            Next
        End If
        ' WinnerDay maps DayOfWeek (Sunday = 0 through Saturday = 6) to 1 through 7. For example,
        ' a Wednesday gives 3 + 1 = 4.
        Form1.clear() : firstDayMonth = Date.Today : WinnerDay = firstDayMonth.DayOfWeek + 1
        ' b is the grid row and a the column counter. Because a starts at 0, the first checkbox
        ' found lands at column 1 of row 1.
        b = 1 : a = 0
        ' Coordinates come from the order in which checkboxC controls appear in the Controls
        ' collection. Reordering or adding checkboxes on the form therefore shifts which XYmarks
        ' cell each box maps to.
        For Each ctr In Controls
            If (ctr.GetType() Is GetType(checkboxC)) Then
                a = a + 1
                ' Row 1 uses every column from 1 to 40. Rows 2 to 33 skip columns 9 and 10 (8
                ' jumps to 11) and columns 18 to 37 (17 jumps to 38), so those rows hold 18 boxes:
                ' columns 1–8, 11–17 and 38–40. The test uses b before any wrap on this pass, so
                ' the first box of a new row is never remapped.
                If b >= 2 And b <= 33 Then
                    If a = 9 Then
                        a = 11
                    ElseIf a = 18 Then
                        a = 38
                    End If
                End If
                ' Passing column 40 starts the next row at column 1. For example, the 41st
                ' checkbox becomes (1, 2).
                If a > 40 Then : b = b + 1 : a = 1 : End If
                ' Every visited cell is cleared to 0 before the two fixed cells below are set to
                ' -1, so no mark from an earlier game survives.
                XYmarks(a, b) = 0
                chb = CType(ctr, checkboxC)
                chb.Checked = False
                ' The one pre-checked box in row 1 moves with the weekday: column 28 - WinnerDay.
                ' For example, on Wednesday (WinnerDay 4) column 24 is checked, and on Sunday
                ' (WinnerDay 1) column 27 is.
                If b = 1 And a = 28 - WinnerDay Then
                    XYmarks(a, b) = -1
                    chb.Checked = True
                ElseIf b = 2 And a = 39 Then
                    XYmarks(39, 2) = -1
                    chb.Checked = True
                End If
            End If
        Next
        ' ReDim without Preserve discards every per-day game number and allocates a fresh
        ' zero-filled 33 × 2 array, so WriteGameNumLabels then shows empty values.
        ReDim GameNumDay(32, 1)
        WriteGameNumLabels()
        UpdateData()
        ' Restarts Tmr1 at 100 ms and selects game 1, so MarkerGame highlights the first game
        ' after a reset.
        Tmr1.Interval = 100 : Tmr1.Start() : GameNo = 1
        MarkerGame() : Button4.Visible = True
    End Sub

    Private Sub Button5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.Click

    End Sub
    ''' <summary>
    ''' Opens or closes Form55. Before opening it, internet mode is switched on if it is off, the
    ''' per-day data is reloaded, and the form is opened only if that load does not set WinnerProg7.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.Click
        If Form59.Visible = True Then : Form59.Close() : End If
        Dim WinnerProg7 As Boolean = False
        If Form55.Visible = False Then
            ' Only the off state (0) triggers a download here. Any non-zero value, including a
            ' failure count from an earlier attempt, skips the reload and uses whatever data is
            ' already held.
            If InterNet = 0 Then
                InterNet = 1
                Button9.Text = "אינטרנט-כן"
                Button9.ForeColor = Color.Green
                Form1.Label36.Visible = False
                Try
                    InterNet = 1
                    ' Label41 is shown and DoEvents is pumped so the label is painted before the
                    ' blocking Read7wPrograms call. The label is hidden again on both the success
                    ' and the failure path.
                    Form1.Label41.Visible = True : System.Windows.Forms.Application.DoEvents()
                    Form1.Read7wPrograms() : Form1.Label41.Visible = False
                Catch ex As Exception
                    Form1.Label41.Visible = False
                    ' On any exception the downloaded tables are replaced with empty arrays of the
                    ' same shape, so later code indexes valid but blank data rather than a partial
                    ' load.
                    ReDim TochniaW2(6, 360, 16)
                    ReDim ExistFile(8)
                    ReDim NoTogetherTbl(6, 360, 1)
                    ReDim NoTogether2(10000) : PointerNoTogether2 = 0
                    TimeWinnerData = ""
                    ' A failed load leaves InterNet at 2 rather than 1. Button9_Click compares
                    ' this value against InterNetMax to decide whether the next press turns the
                    ' mode off or retries.
                    InterNet = InterNet + 1
                End Try
            End If
            ' WinnerProg7 starts False and is tested right after this call. When it comes back
            ' True, the handler returns without showing Form55.
            Read_GameNumDay_XYmarks(WinnerProg7)
            If WinnerProg7 Then Exit Sub
            Form55.Show()
        Else
            Form55.Close()
        End If
    End Sub
    ''' <summary>
    ''' Each MouseEnter handler below shows Label208 as a custom hint carrying the control's
    ''' ToolTip1 text, offset from that control's location, but only when Explains is non-zero. The
    ''' matching MouseLeave hides it. The offsets are per-control constants, so moving a control on
    ''' the form moves its hint with it.
    ''' </summary>
    Private Sub Button1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Button1)
        Label208.Location = New System.Drawing.Point(Button1.Location.X - 50, Button1.Location.Y + 25)
        Label208.Show()
    End Sub
    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub Button2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Button2)
        Label208.Location = New System.Drawing.Point(Button2.Location.X - 130, Button2.Location.Y + 25)
        Label208.Show()
    End Sub
    Private Sub Button2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub Button4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Button4)
        Label208.Location = New System.Drawing.Point(Button4.Location.X - 135, Button4.Location.Y + 25)
        Label208.Show()
    End Sub
    Private Sub Button4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub Button5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Button5)
        Label208.Location = New System.Drawing.Point(Button5.Location.X - 90, Button5.Location.Y + 25)
        Label208.Show()
    End Sub
    Private Sub Button5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub Button6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Button6)
        Label208.Location = New System.Drawing.Point(Button6.Location.X - 130, Button6.Location.Y + 25)
        Label208.Show()
    End Sub
    Private Sub Button6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub Button8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Button8)
        Label208.Location = New System.Drawing.Point(Button8.Location.X - 130, Button8.Location.Y + 25)
        Label208.Show()
    End Sub
    Private Sub Button8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub Button9_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Button9)
        Label208.Location = New System.Drawing.Point(Button9.Location.X - 180, Button9.Location.Y + 25)
        Label208.Show()
    End Sub
    Private Sub Button9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub Button373_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button373.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Button373)
        ' This group of buttons places the hint 20 pixels above the button instead of below it.
        Label208.Location = New System.Drawing.Point(Button373.Location.X - 66, Button373.Location.Y - 20)
        Label208.Show()
    End Sub
    Private Sub Button373_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button373.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub Button372_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button372.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Button372)
        Label208.Location = New System.Drawing.Point(Button372.Location.X - 63, Button372.Location.Y - 20)
        Label208.Show()
    End Sub
    Private Sub Button372_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button372.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub Button376_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button376.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Button376)
        Label208.Location = New System.Drawing.Point(Button376.Location.X - 136, Button376.Location.Y - 20)
        Label208.Show()
    End Sub
    Private Sub Button376_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button376.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub Button377_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button377.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Button377)
        Label208.Location = New System.Drawing.Point(Button377.Location.X - 133, Button377.Location.Y - 20)
        Label208.Show()
    End Sub
    Private Sub Button377_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button377.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub Button375_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button375.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Button375)
        Label208.Location = New System.Drawing.Point(Button375.Location.X - 81, Button375.Location.Y - 20)
        Label208.Show()
    End Sub
    Private Sub Button375_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button375.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub Button374_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button374.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Button374)
        Label208.Location = New System.Drawing.Point(Button374.Location.X - 66, Button374.Location.Y - 20)
        Label208.Show()
    End Sub
    Private Sub Button374_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button374.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub Button15_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button15.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Button15)
        Label208.Location = New System.Drawing.Point(Button15.Location.X - 110, Button15.Location.Y + 30)
        Label208.Show()
    End Sub
    Private Sub Button15_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button15.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub Button16_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button16.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Button16)
        Label208.Location = New System.Drawing.Point(Button16.Location.X - 250, Button16.Location.Y + 30)
        Label208.Show()
    End Sub
    Private Sub Button16_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button16.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub Button17_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button17.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Button17)
        Label208.Location = New System.Drawing.Point(Button17.Location.X - 108, Button17.Location.Y + 2)
        Label208.Show()
    End Sub
    Private Sub Button17_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button17.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub label110_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label110.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Label110)
        Label208.Location = New System.Drawing.Point(Label110.Location.X + 20, Label110.Location.Y + 54)
        Label208.Show()
    End Sub
    Private Sub label110_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label110.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub label111_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label111.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Label111)
        ' Label111 and Label206 use the same large left offset, so their hints open well to the
        ' left of the label.
        Label208.Location = New System.Drawing.Point(Label111.Location.X - 507, Label111.Location.Y - 40)
        Label208.Show()
    End Sub
    Private Sub label111_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label111.MouseLeave
        Label208.Hide()
    End Sub

    Private Sub label206_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label206.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Label206)
        Label208.Location = New System.Drawing.Point(Label206.Location.X - 507, Label206.Location.Y - 40)
        Label208.Show()
    End Sub
    Private Sub label206_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label206.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub label207_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label207.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Label207)
        Label208.Location = New System.Drawing.Point(Label207.Location.X - 355, Label207.Location.Y - 40)
        Label208.Show()
    End Sub
    Private Sub label207_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label207.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub label112_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label112.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Label112)
        Label208.Location = New System.Drawing.Point(Label112.Location.X - 300, Label112.Location.Y + 29)
        Label208.Show()
    End Sub
    Private Sub label112_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label112.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub label142_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label142.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Label142)
        Label208.Location = New System.Drawing.Point(Label142.Location.X - 550, Label142.Location.Y + 29)
        Label208.Show()
    End Sub
    Private Sub label142_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label142.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub label150_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label150.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Label150)
        ' The hint for Label150 is drawn 110 pixels above the label and 600 to the left, which
        ' keeps it inside the form for a label sitting near the right-hand and lower area.
        Label208.Location = New System.Drawing.Point(Label150.Location.X - 600, Label150.Location.Y - 110)
        Label208.Show()
    End Sub
    Private Sub label150_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label150.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub label148_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label148.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Label148)
        Label208.Location = New System.Drawing.Point(Label148.Location.X - 250, Label148.Location.Y - 50)
        Label208.Show()
    End Sub
    Private Sub label148_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label148.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub label149_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label149.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Label149)
        Label208.Location = New System.Drawing.Point(Label149.Location.X - 150, Label149.Location.Y - 50)
        Label208.Show()
    End Sub
    Private Sub label149_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label149.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub label147_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label147.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Label147)
        Label208.Location = New System.Drawing.Point(Label147.Location.X - 80, Label147.Location.Y + 30)
        Label208.Show()
    End Sub
    Private Sub label147_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label147.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub label202_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label202.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Label202)
        ' Location is assigned twice; the label is shown at the second position, 25 pixels above
        ' Label202.
        Label208.Location = New System.Drawing.Point(Label202.Location.X - 556, Label202.Location.Y + 15)
        Label208.Location = New System.Drawing.Point(Label202.Location.X - 556, Label202.Location.Y - 25)
        Label208.Show()
    End Sub
    Private Sub label202_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label202.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub label203_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label203.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Label203)
        Label208.Location = New System.Drawing.Point(Label203.Location.X - 300, Label203.Location.Y + 5)
        Label208.Show()
    End Sub
    Private Sub label203_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label203.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub label180_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label180.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Label180)
        Label208.Location = New System.Drawing.Point(Label180.Location.X - 530, Label180.Location.Y + 6)
        Label208.Show()
    End Sub
    Private Sub label180_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label180.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub label216_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label216.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Label216)
        ' Label216, Label151, Label247 and Label248 share a left offset of 140 but use growing
        ' upward offsets, so each hint ends up above its label.
        Label208.Location = New System.Drawing.Point(Label216.Location.X - 140, Label216.Location.Y - 165)
        Label208.Show()
    End Sub
    Private Sub label216_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label216.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub label151_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label151.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Label151)
        Label208.Location = New System.Drawing.Point(Label151.Location.X - 140, Label151.Location.Y - 145)
        Label208.Show()
    End Sub
    Private Sub label151_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label151.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub label247_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label247.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Label247)
        Label208.Location = New System.Drawing.Point(Label247.Location.X - 140, Label247.Location.Y - 125)
        Label208.Show()
    End Sub
    Private Sub label247_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label247.MouseLeave
        Label208.Hide()
    End Sub
    Private Sub label248_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label248.MouseEnter
        If Explains = 0 Then Exit Sub
        Label208.Text = ToolTip1.GetToolTip(Label248)
        Label208.Location = New System.Drawing.Point(Label248.Location.X - 140, Label248.Location.Y - 125)
        Label208.Show()
    End Sub
    Private Sub label248_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label248.MouseLeave
        Label208.Hide()
    End Sub
    ''' <summary>
    ''' Switches between internet and offline data modes, saves the choice, then refreshes
    ''' everything. Button9 is hidden while the switch runs, so a second click cannot start a new
    ''' switch until the refresh at the end shows it again.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.Click
        If Form59.Visible = True Then : Form59.Close() : End If
        If Form55.Visible = True Then : Form55.Close() : End If
        Button9.Visible = False
        ' A working online state (1 up to InterNetMax - 1) turns off. Both 0 and any failure count
        ' that has reached InterNetMax turn back on and retry the load. For example, 0 becomes 1,
        ' and 1 becomes 0 whenever InterNetMax is above 1.
        If InterNet > 0 And InterNet < InterNetMax Then
            InterNet = 0
        Else
            InterNet = 1
        End If
        If InterNet <> 0 Then
            Button9.Text = "אינטרנט-כן"
            Button9.ForeColor = Color.Green
            Form1.Label36.Visible = False
            Try
                ' InterNet is forced to 1 before the load. If the load throws, the Catch
                ' increments it to 2, recording one failed attempt.
                Form1.Label41.Visible = True : InterNet = 1 : System.Windows.Forms.Application.DoEvents()
                Form1.Read7wPrograms() : Form1.Label41.Visible = False
            Catch ex As Exception
                Form1.Label41.Visible = False
                ' A failed load empties the same tables as in Button6_Click, keeping their shapes
                ' so later indexing stays within bounds.
                ReDim TochniaW2(6, 360, 16)
                ReDim ExistFile(8)
                ReDim NoTogetherTbl(6, 360, 1)
                ReDim NoTogether2(10000) : PointerNoTogether2 = 0
                TimeWinnerData = ""
                InterNet = InterNet + 1
            End Try
        Else
            TimeWinnerData = ""
            Button9.Text = "אינטרנט-לא"
            Button9.ForeColor = Color.Red
            Form1.Label36.Visible = True
            ' Offline mode also clears Lines2 along with the other downloaded tables and the
            ' NoTogether2 pointer. No stale internet data survives the switch, and
            ' PaintTotoW2Buttons then draws from empty arrays.
            ReDim Lines2(6, 360, 3) : ReDim ExistFile(8) : ReDim TochniaW2(6, 360, 16) : ReDim NoTogetherTbl(6, 360, 1)
            ReDim NoTogether2(10000) : PointerNoTogether2 = 0 : TimeWinnerData = ""
        End If
        Form1.PaintTotoW2Buttons()
        ' Persists the current InterNet value, including a failure count, under the current user's
        ' registry key, so the next start can read the last chosen mode.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "InterNet", InterNet)
        If Form1.Button10.Visible = True Then
            FirstTime = 0 : send = 0
        End If
        ' Form1.clear and UpdateData rebuild the view from the new mode's data, and Tmr1 restarts
        ' at 100 ms. Button9 is shown again only after all of this has finished.
        Form1.clear() : UpdateData() : Tmr1.Interval = 100 : Tmr1.Start() : Button9.Visible = True
    End Sub
    Private Sub Button8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.Click
        If Form59.Visible = True Then : Form59.Close() : End If
        If Form55.Visible = True Then : Form55.Close() : End If
        ' Busy is -1 only while Form20 is being opened or closed. Button8 is disabled for the same
        ' span, then re-enabled and Busy reset to 0 on both branches.
        Button8.Enabled = False : Busy = -1
        If Form20.Visible = True Then
            Form20.Close() : Button8.Enabled = True : Busy = 0
        Else
            Form20.Show() : Button8.Enabled = True : Busy = 0
        End If
    End Sub
    ''' <summary>
    ''' Closes Form59 and Form55 first, then toggles Form38, so at most one of these panels is open
    ''' after the click. Button16 does the same for Form43.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button15.Click
        If Form59.Visible = True Then : Form59.Close() : End If
        If Form55.Visible = True Then : Form55.Close() : End If
        If Form38.Visible = False Then
            Form38.Show()
        Else
            Form38.Close()
        End If
    End Sub
    Private Sub Button16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button16.Click
        If Form59.Visible = True Then : Form59.Close() : End If
        If Form55.Visible = True Then : Form55.Close() : End If
        If Form43.Visible = False Then
            Form43.Show()
        Else
            Form43.Close()
        End If
    End Sub
    ''' <summary>
    ''' Mirrors minimizing and restoring this form onto Form54, but only when Form54.Validate
    ''' returns True. Maximizing is not passed on.
    ''' </summary>
    Private Sub form58_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        If Me.WindowState = FormWindowState.Minimized Then
            If Form54.Validate Then
                Form54.WindowState = FormWindowState.Minimized
            End If
        End If
        If Me.WindowState = FormWindowState.Normal Then
            If Form54.Validate Then
                Form54.WindowState = FormWindowState.Normal
            End If
        End If
    End Sub
    ''' <summary>
    ''' Each of these four labels selects game 1 to 4 by setting GameNo and calling MarkerGame to
    ''' redraw the marker, after closing Form59 if it is open.
    ''' </summary>
    Private Sub Label33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label33.Click
        If Form59.Visible = True Then : Form59.Close() : End If
        GameNo = 1 : MarkerGame()
    End Sub
    Private Sub Label34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label34.Click
        If Form59.Visible = True Then : Form59.Close() : End If
        GameNo = 2 : MarkerGame()
    End Sub
    Private Sub Label35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label35.Click
        If Form59.Visible = True Then : Form59.Close() : End If
        GameNo = 3 : MarkerGame()
    End Sub
    Private Sub Label36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label36.Click
        If Form59.Visible = True Then : Form59.Close() : End If
        GameNo = 4 : MarkerGame()
    End Sub
End Class
