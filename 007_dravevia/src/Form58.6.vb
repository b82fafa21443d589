' Keeps 32 game slots on the form, each a label showing a game number and its day ("#" when empty,
' red when featured) together with a column of the check-box grid whose marks are held in the
' shared XYmarks array. Slots are found by counting labels in Me.Controls order and subtracting
' WlabelBeforeGame1, and check boxes are mapped to XYmarks by counting them in the same order, so
' adding or reordering controls shifts both mappings. Clicking Label37 to Label64 closes Form59,
' stores the slot in GameNo and calls MarkerGame, and DeleteGame uses GameNo to remove that slot
' and move the later slots, colours and marks up by one. Read_GameNumDay_XYmarks rebuilds
' GameNumDay from the labels and the day check boxes, and WriteGameNumLabels writes GameNumDay
' back to the labels, first loading TochniaW2 through Form1.Read7wPrograms when it has not been
' loaded yet.
Partial Public Class Form58
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label41 As System.Windows.Forms.Label

    ''' <summary>
    ''' Each label handler sets GameNo to its label number minus 32, so Label37 gives slot 5 and
    ''' Label64 gives slot 32. It closes an open Form59 before MarkerGame runs.
    ''' </summary>
    Private Sub Label37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label37.Click
        If Form59.Visible = True Then Form59.Close()
        GameNo = 5 : MarkerGame()
    End Sub
    Private Sub Label38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label38.Click
        If Form59.Visible = True Then Form59.Close()
        GameNo = 6 : MarkerGame()
    End Sub
    Private Sub Label39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label39.Click
        If Form59.Visible = True Then Form59.Close()
        GameNo = 7 : MarkerGame()
    End Sub
    Private Sub Label40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label40.Click
        If Form59.Visible = True Then Form59.Close()
        GameNo = 8 : MarkerGame()
    End Sub
    Private Sub Label41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label41.Click
        If Form59.Visible = True Then Form59.Close()
        GameNo = 9 : MarkerGame()
    End Sub
    Private Sub Label42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label42.Click
        If Form59.Visible = True Then Form59.Close()
        GameNo = 10 : MarkerGame()
    End Sub
    Private Sub Label43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label43.Click
        If Form59.Visible = True Then Form59.Close()
        GameNo = 11 : MarkerGame()
    End Sub
    Private Sub Label44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label44.Click
        If Form59.Visible = True Then Form59.Close()
        GameNo = 12 : MarkerGame()
    End Sub
    Private Sub Label45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label45.Click
        If Form59.Visible = True Then Form59.Close()
        GameNo = 13 : MarkerGame()
    End Sub
    Private Sub Label46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label46.Click
        If Form59.Visible = True Then Form59.Close()
        GameNo = 14 : MarkerGame()
    End Sub
    Private Sub Label47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label47.Click
        If Form59.Visible = True Then Form59.Close()
        GameNo = 15 : MarkerGame()
    End Sub
    Private Sub Label48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label48.Click
        If Form59.Visible = True Then Form59.Close()
        GameNo = 16 : MarkerGame()
    End Sub
    Private Sub Label49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label49.Click
        If Form59.Visible = True Then Form59.Close()
        GameNo = 17 : MarkerGame()
    End Sub
    Private Sub Label50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label50.Click
        If Form59.Visible = True Then Form59.Close()
        GameNo = 18 : MarkerGame()
    End Sub
    Private Sub Label51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label51.Click
        If Form59.Visible = True Then Form59.Close()
        GameNo = 19 : MarkerGame()
    End Sub
    Private Sub Label52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label52.Click
        If Form59.Visible = True Then Form59.Close()
        GameNo = 20 : MarkerGame()
    End Sub
    Private Sub Label53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label53.Click
        If Form59.Visible = True Then Form59.Close()
        GameNo = 21 : MarkerGame()
    End Sub
    Private Sub Label54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label54.Click
        If Form59.Visible = True Then Form59.Close()
        GameNo = 22 : MarkerGame()
    End Sub
    Private Sub Label55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label55.Click
        If Form59.Visible = True Then Form59.Close()
        GameNo = 23 : MarkerGame()
    End Sub
    Private Sub Label56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label56.Click
        If Form59.Visible = True Then Form59.Close()
        GameNo = 24 : MarkerGame()
    End Sub
    Private Sub Label57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label57.Click
        If Form59.Visible = True Then Form59.Close()
        GameNo = 25 : MarkerGame()
    End Sub
    Private Sub Label58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label58.Click
        If Form59.Visible = True Then Form59.Close()
        GameNo = 26 : MarkerGame()
    End Sub
    Private Sub Label59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label59.Click
        If Form59.Visible = True Then Form59.Close()
        GameNo = 27 : MarkerGame()
    End Sub
    Private Sub Label60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label60.Click
        If Form59.Visible = True Then Form59.Close()
        GameNo = 28 : MarkerGame()
    End Sub
    Private Sub Label61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label61.Click
        If Form59.Visible = True Then Form59.Close()
        GameNo = 29 : MarkerGame()
    End Sub
    Private Sub Label62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label62.Click
        If Form59.Visible = True Then Form59.Close()
        GameNo = 30 : MarkerGame()
    End Sub
    Private Sub Label63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label63.Click
        If Form59.Visible = True Then Form59.Close()
        GameNo = 31 : MarkerGame()
    End Sub
    Private Sub Label64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label64.Click
        If Form59.Visible = True Then Form59.Close()
        GameNo = 32 : MarkerGame()
    End Sub

    ''' <summary>
    ''' Fills the 32 slot labels from GameNumDay, where column 0 holds the game number and column 1
    ''' the day from 1 to 7. The day minus 1 indexes the first dimension of TochniaW2, so GameNumDay
    ''' must already be set, as Read_GameNumDay_XYmarks does.
    ''' </summary>
    Sub WriteGameNumLabels()
        Dim GameNoSub01 As Integer, LabelNo As Integer, LabX As Label
        ' TochniaW2 is loaded at most once per success. TimeWinnerData stays empty until a load
        ' works and then holds its time, so later calls skip this block. A load also needs
        ' InterNet strictly between 0 and InterNetMax.
        If TimeWinnerData = "" Then
            If InterNet > 0 And InterNet < InterNetMax Then
                Try
                    ' DoEvents lets Form1.Label41 paint before the blocking read starts.
                    Form1.Label41.Visible = True : Application.DoEvents()
                    Form1.Read7wPrograms()
                    Form1.Label41.Visible = False : TimeWinnerData = TimeString

                Catch ex As Exception
                    ' On failure TochniaW2 and ExistFile are reallocated empty, so the lookups
                    ' below read empty text. TimeWinnerData stays empty, so the next call tries
                    ' the load again.
                    Form1.Label41.Visible = False
                    ReDim TochniaW2(6, 360, 16)
                    ReDim ExistFile(8)
                End Try
            End If
        End If

        ' A label is a slot when its position among the form's labels minus WlabelBeforeGame1
        ' falls in 1 to 32. For example, with WlabelBeforeGame1 = 10 the 11th label is slot 1 and
        ' the 42nd is slot 32.
        LabelNo = 0
        For Each Control1 As Control In Me.Controls
            If Control1.GetType() Is GetType(Label) Then
                Dim l As Label : l = CType(Control1, Label) : LabelNo += 1
                GameNoSub01 = LabelNo - WlabelBeforeGame1
                If GameNoSub01 >= 1 And GameNoSub01 <= 32 Then
                    If GameNumDay(GameNoSub01, 0) > 0 Then
                        ' Str$ puts a space before a positive number and Mid$ from 2 drops it, so
                        ' game 7 of day 3 gives "7 3". Read_GameNumDay_XYmarks reads the number
                        ' before the space back.
                        l.Text = Mid$(Str$(GameNumDay(GameNoSub01, 0)), 2) & " " & TochniaW2(GameNumDay(GameNoSub01, 1) - 1, GameNumDay(GameNoSub01, 0), 14)
                        ' Field 14 is the day (Form55.ReadLineFileByDay). Field 16 equal to "100"
                        ' marks a featured game, which is shown in red.
                        If TochniaW2(GameNumDay(GameNoSub01, 1) - 1, GameNumDay(GameNoSub01, 0), 16) = "100" Then
                            l.ForeColor = Color.Red
                        Else
                            l.ForeColor = Color.Blue
                        End If
                    Else
                        ' A slot whose game number is 0 shows "#", which Read_GameNumDay_XYmarks
                        ' reads back as game 0 through Val.
                        l.Text = "#"
                        l.ForeColor = Color.Blue
                    End If
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Removes the slot last chosen by a label click, held in GameNo, after closing Form59 and
    ''' Form55 if they are open.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        If Form59.Visible = True Then Form59.Close()
        If Form55.Visible = True Then Form55.Close()
        DeleteGame()
    End Sub
    ''' <summary>
    ''' Deletes slot GameNo by copying the 32 labels into Game2 and GameRed2 (indexes 1 to 32),
    ''' moving entries GameNo+1 to 32 down one place and putting a blue "#" in slot 32. The
    ''' check-box marks of those slots get the same move in XYmarks. For example, with GameNo = 3
    ''' slot 4 becomes slot 3, and with GameNo = 32 the move loop runs zero times and only slot 32
    ''' is emptied.
    ''' </summary>
    Sub DeleteGame()
        Dim ControlNum As Integer, LabelNo As Integer, ChkbNum As Integer, X As Integer, Y As Integer
        Dim Game2(32) As String, GameRed2(32) As Integer
        Label91.Text = ""
        LabelNo = 0 : ControlNum = 0
        For Each Control1 As Control In Me.Controls
            If Control1.GetType() Is GetType(Label) Then
                Dim l As Label : l = CType(Control1, Label)
                LabelNo += 1
                If LabelNo - WlabelBeforeGame1 >= 1 And LabelNo - WlabelBeforeGame1 <= 32 Then
                    ControlNum += 1 : Game2(ControlNum) = l.Text
                    ' Red is kept as 100, the same value as the field-16 flag that
                    ' WriteGameNumLabels turns into red.
                    If l.ForeColor = Color.Red Then
                        GameRed2(ControlNum) = 100
                    Else
                        GameRed2(ControlNum) = 0
                    End If
                End If
            End If
        Next
        For ControlNum = GameNo To 31
            Game2(ControlNum) = Game2(ControlNum + 1)
            GameRed2(ControlNum) = GameRed2(ControlNum + 1)
        Next
        Game2(32) = "#" : GameRed2(32) = 0

        ControlNum = 0 : ChkbNum = 0 : LabelNo = 0
        For Each Control1 As Control In Me.Controls
            If Control1.GetType() Is GetType(Label) Then
                Dim l As Label : l = CType(Control1, Label)
                LabelNo += 1
                If LabelNo - WlabelBeforeGame1 >= 1 And LabelNo - WlabelBeforeGame1 <= 32 Then
                    ControlNum += 1
                    l.Text = Game2(ControlNum)
                    If GameRed2(ControlNum) = 100 Then
                        l.ForeColor = Color.Red
                    Else
                        l.ForeColor = Color.Blue
                    End If
                    If Not Game2(ControlNum) = "#" Then ChkbNum += 1
                End If
            End If
        Next
        ' ChkbNum counts the slots that still hold a game after the move. Str puts a leading space
        ' before the count.
        Label246.Text = Str(ChkbNum)
        Form55.Label6.Text = Str(ChkbNum)

        ' Check boxes fill XYmarks(row, column) in Me.Controls order. Column 1 takes rows 1 to 40.
        ' Each of columns 2 to 33 (slots 1 to 32) takes rows 1 to 8, 11 to 17 and 38 to 40,
        ' because row 9 jumps to 11 and row 18 jumps to 38. A row past 40 starts row 1 of the next
        ' column, so the 41st check box is row 1 of column 2.
        X = 1 : Y = 0 : Dim NoOfColoum As Integer = 40, NoOfRows As Integer = 34

        ' LabelNo still holds the label count from the loop above, so the grid is read only when
        ' the form has labels.
        If LabelNo Then
            For Each Control1 As Control In Me.Controls
                If Control1.GetType() Is GetType(checkboxC) Then
                    Y += 1
                    If X >= 2 And X <= 33 Then
                        If Y = 9 Then
                            Y = 11
                        ElseIf Y = 18 Then
                            Y = 38
                        End If
                    End If
                    If Y > NoOfColoum Then
                        X += 1 : Y = 1
                    End If
                    Dim c As checkboxC : c = CType(Control1, checkboxC)
                    If c.Checked = True Then
                        XYmarks(Y, X) = -1
                    Else
                        XYmarks(Y, X) = 0
                    End If
                End If
            Next Control1
        End If

        ' Slot n is column n+1, so removing slot GameNo copies columns GameNo+2 to 33 one place
        ' left for rows 1 to 17, leaving rows 38 to 40 unchanged. With GameNo = 3 the first copy
        ' is column 5 into column 4.
        For ChkbNum = GameNo To 31
            For LabelNo = 1 To 17
                XYmarks(LabelNo, ChkbNum + 1) = XYmarks(LabelNo, ChkbNum + 2)
            Next LabelNo
        Next ChkbNum
        ' Column 33, which is slot 32, is cleared to match the "#" placed in that slot.
        For LabelNo = 1 To 17
            XYmarks(LabelNo, 33) = 0
        Next LabelNo

        X = 1 : Y = 0 : NoOfColoum = 40 : NoOfRows = 34

        ' LabelNo is 18 here after the loop above, so this block runs.
        If LabelNo Then
            For Each Control1 As Control In Me.Controls
                If Control1.GetType() Is GetType(checkboxC) Then
                    Y += 1
                    If X >= 2 And X <= 33 Then
                        If Y = 9 Then
                            Y = 11
                        ElseIf Y = 18 Then
                            Y = 38
                        End If
                    End If
                    If Y > NoOfColoum Then
                        X += 1 : Y = 1
                    End If
                    ' Only the check boxes of slots GameNo to 32 in rows below 18 are rewritten. X
                    ' - 1 turns the column back into its slot number.
                    If X - 1 >= GameNo And X - 1 <= 32 And Y < 18 Then
                        Dim c As checkboxC : c = CType(Control1, checkboxC)
                        ' Any nonzero mark checks the box, including the -1 stored for a checked
                        ' box.
                        If XYmarks(Y, X) Then
                            c.Checked = True
                        Else
                            c.Checked = False
                        End If
                    End If
                End If
            Next Control1
        End If

        ' When Button2 is hidden, deleting a game shows it again and then empties Label113 to
        ' Label116, Label103, Label105, Label107 and both count labels just written above before
        ' Form1.clear runs.
        If Button2.Visible = False Then
            Button2.Visible = True
            If Form1.Button10.Visible = True Then
                FirstTime = 0 : send = 0
            End If
            Label113.Text = ""
            Label114.Text = ""
            Label115.Text = ""
            Label116.Text = ""
            Label103.Text = ""
            Label105.Text = ""
            Label107.Text = ""
            Label246.Text = ""
            Form55.Label6.Text = ""

            Form1.clear() : Form1.Label29.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds GameNumDay, putting each slot's game number in column 0 and its day in column 1.
    ''' The day comes from the one marked row among rows 11 to 17 of the slot's column. DaysProblem
    ''' returns True when a slot with a game has no day or more than one day marked, and GameNumDay
    ''' is then left only partly filled.
    ''' </summary>
    Sub Read_GameNumDay_XYmarks(ByRef DaysProblem As Boolean)
        Dim X As Integer, y As Integer, ControlNum As Integer, LabelNo As Integer, ChkbNum As Integer
        DaysProblem = False
        ' ReDim clears all earlier values, so any slot that is not reached below keeps game 0 and
        ' day 0.
        ReDim GameNumDay(32, 1)
        Dim NoOfColoum As Integer = 40, NoOfRows As Integer = 34

        ControlNum = 0 : LabelNo = 0
        For Each Control1 As Control In Me.Controls
            If Control1.GetType() Is GetType(Label) Then
                Dim l As Label : l = CType(Control1, Label)
                LabelNo += 1
                If LabelNo - WlabelBeforeGame1 >= 1 And LabelNo - WlabelBeforeGame1 <= 32 Then
                    ControlNum += 1
                    ' The game is the label's text before its space ("7 3": game 7, day 3); Val
                    ' would read on past the space. "#" gives 0, which means no game.
                    GameNumDay(ControlNum, 0) = Val(Split(l.Text)(0))
                End If
            End If
            ' Ends the scan after the 32nd slot label. The test runs for every control, not only
            ' for labels.
            If LabelNo - WlabelBeforeGame1 > 32 Then Exit For
        Next Control1

        ' Uses the same check-box to XYmarks mapping as DeleteGame and reads every check box.
        X = 1 : y = 0
        If LabelNo Then
            For Each Control1 As Control In Me.Controls
                If Control1.GetType() Is GetType(checkboxC) Then
                    y += 1
                    If X >= 2 And X <= 33 Then
                        If y = 9 Then
                            y = 11
                        ElseIf y = 18 Then
                            y = 38
                        End If
                    End If
                    If y > NoOfColoum Then
                        X += 1 : y = 1
                    End If
                    Dim c As checkboxC : c = CType(Control1, checkboxC)
                    If c.Checked = True Then
                        XYmarks(y, X) = -1
                    Else
                        XYmarks(y, X) = 0
                    End If
                End If
            Next Control1
        End If

        ControlNum = 0
        ' Column X is slot X - 1, and the day is 18 - y, so row 11 is day 7 and row 17 is day 1.
        ' With only row 13 marked the day is 5, which WriteGameNumLabels uses as TochniaW2 index
        ' 4.
        For X = 2 To 33
            ControlNum += 1
            If Not GameNumDay(ControlNum, 0) = 0 Then
                ChkbNum = 0
                For y = 11 To 17
                    If Not XYmarks(y, X) = 0 Then
                        GameNumDay(ControlNum, 1) = 18 - y
                        ChkbNum += 1
                    End If
                Next y
                ' Exactly one marked day row is required. With zero or several marks, the game
                ' number is written to Label91, audio message 293 plays and the check stops at
                ' that slot.
                If Not ChkbNum = 1 Then
                    Label91.Text = Str(GameNumDay(ControlNum, 0)) & " תקן יום התוכנייה במשחק "
                    Form1.AudioMessage(293) : Application.DoEvents()
                    DaysProblem = True : Exit For
                End If
            Else
                GameNumDay(ControlNum, 1) = 0
            End If
        Next X
    End Sub

    Private Sub Button375_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button375.Click

    End Sub

    Private Sub Button374_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button374.Click

    End Sub

    Private Sub Button377_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button377.Click

    End Sub

    Private Sub Button376_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button376.Click

    End Sub

    Private Sub Button373_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button373.Click

    End Sub

    Private Sub Button372_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button372.Click

    End Sub
End Class
