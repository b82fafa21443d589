' Form33 resets a playing field of checkbox marks and a grid of three column blocks, edits that
' grid by cell clicks, and shows hover hints. The reset button clears Form1, the checkbox marks in
' XYmarks, the grid blocks and the win arrays, then calls UpdateData and starts Tmr1. Grid clicks
' toggle a plus mark or delete an entry inside one four-column block. The first such edit clears
' Form1 again and makes Button2 visible, and while Button2 stays visible later edits skip that
' step. All hover handlers reuse Label93 as a single hint label, shown only when Explains is
' nonzero.
Partial Public Class Form33
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label93 is the one hint label that every MouseEnter handler below fills with a tooltip's
    ''' text and moves next to the hovered control; every MouseLeave handler hides it.
    ''' </summary>
    Friend WithEvents Label93 As System.Windows.Forms.Label


    ''' <summary>
    ''' Splits a value into four base-256 digits by repeated integer division, then joins Chr256 of
    ''' each with the lowest digit first. For example &amp;H01020304 gives b3=1, b2=2, b1=3, b0=4
    ''' and returns Chr256(4)+Chr256(3)+Chr256(2)+Chr256(1). For non-negative input each digit falls
    ''' in 0 to 255.
    ''' </summary>
    Private Function CvS(ByVal int As Integer) As String
        Dim b0, b1, b2, b3 As Integer
        b3 = int \ &H1000000 : int -= b3 * &H1000000
        b2 = int \ &H10000 : int -= b2 * &H10000
        b1 = int \ &H100 : int -= b1 * &H100
        b0 = int
        Return Chr256(b0) + Chr256(b1) + Chr256(b2) + Chr256(b3)
    End Function


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim x, y, y0 As Integer
        Dim c As Control
        Dim ch As checkboxC
        Dim h As Integer


        ' Button4 stays hidden until every reset step below has finished.
        Button4.Visible = False

        ' FirstTime and send are zeroed only when Form1's Button10 is showing; otherwise they keep
        ' their values.
        If Form1.Button10.Visible = True Then
            FirstTime = 0
            send = 0
        End If

        Form1.clear()




        y0 = 1 ' номер первого ряда
        x = 0
        For Each c In Me.Controls ' цикл по массиву кнопок
            If c.GetType Is GetType(checkboxC) Then
                ' Checkboxes are numbered in the order Me.Controls lists them, twelve per row, so
                ' the 13th one found maps to XYmarks(1, 2) and the 25th to XYmarks(1, 3).
                x += 1
                If x > 12 Then
                    x = 1
                    y0 += 1
                End If
                XYmarks(x, y0) = 0
                ch = CType(c, checkboxC)
                ch.Checked = False
            End If
        Next

        ' Each grid row holds three blocks of five columns; this blanks columns 0 to 3 of each
        ' block (0-3, 5-8, 10-13) and leaves columns 4, 9 and 14 as they were.
        For y = 0 To 2
            For x = 0 To DataGridView1.RowCount - 1
                DataGridView1.Rows.Item(x).Cells(y * 5 + 1).Value = ("")
                DataGridView1.Rows.Item(x).Cells(y * 5 + 2).Value = ("")
                DataGridView1.Rows.Item(x).Cells(y * 5 + 3).Value = ("")
                DataGridView1.Rows.Item(x).Cells(y * 5 + 0).Value = ("")
            Next x
        Next y

        ' ReDim without Preserve discards the previous contents of WinBig100 and TozLeKvutsa,
        ' resetting every element to its default value.
        ReDim WinBig100(9, 99) ' гигантский массив константных матриц  - все выигрыши;  
        ' --  часть единиц переворачиваем - информация об единицах,  об угаданных парах и тройках 
        '               в поле в зависимости от того какой файл подгрузить
        ReDim TozLeKvutsa(9) ' к-во матриц каждого выигрыша - число чисел-индексов в файле;
        ' The grid is set back to six rows before UpdateData runs, and Tmr1 is then restarted with
        ' a 100 ms interval.
        DataGridView1.RowCount = 6
        UpdateData()
        Tmr1.Interval = 100
        Tmr1.Start()
        Button4.Visible = True
    End Sub

    Private Sub Button1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        ' Hints appear only when Explains is nonzero; each handler of this kind copies the
        ' control's ToolTip1 text into Label93 and places it at a fixed offset from that control,
        ' the offset differing per control (here 40 left and 25 down).
        If Explains = 0 Then Exit Sub
        Label93.Text = ToolTip1.GetToolTip(Button1)
        Label93.Location = New Point(Button1.Location.X - 40, Button1.Location.Y + 25)
        Label93.Show()
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub Button2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        If Explains = 0 Then Exit Sub
        Label93.Text = ToolTip1.GetToolTip(Button2)
        Label93.Location = New Point(Button2.Location.X - 170, Button2.Location.Y + 25)
        Label93.Show()
    End Sub

    Private Sub Button2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Label93.Hide()
    End Sub


    Private Sub Button4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseEnter
        If Explains = 0 Then Exit Sub
        Label93.Text = ToolTip1.GetToolTip(Button4)
        Label93.Location = New Point(Button4.Location.X - 150, Button4.Location.Y + 25)
        Label93.Show()
    End Sub

    Private Sub Button4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub Button8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.MouseEnter
        If Explains = 0 Then Exit Sub
        Label93.Text = ToolTip1.GetToolTip(Button8)
        Label93.Location = New Point(Button8.Location.X - 120, Button8.Location.Y + 25)
        Label93.Show()
    End Sub

    Private Sub Button8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.MouseLeave
        Label93.Hide()
    End Sub
    'label 202 game over 

    Private Sub label202_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label202.MouseEnter
        If Explains = 0 Then Exit Sub
        Label93.Text = ToolTip1.GetToolTip(Label202)
        Label93.Location = New Point(Label202.Location.X - 400, Label202.Location.Y - 165)
        Label93.Show()
    End Sub

    Private Sub label202_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label202.MouseLeave
        Label93.Hide()
    End Sub

    'Label203 sum MES
    Private Sub label203_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label203.MouseEnter
        If Explains = 0 Then Exit Sub
        Label93.Text = ToolTip1.GetToolTip(Label203)
        Label93.Location = New Point(Label203.Location.X - 250, Label203.Location.Y - 35)
        Label93.Show()
    End Sub

    Private Sub label203_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label203.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub label3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseEnter
        If Explains = 0 Then Exit Sub
        Label93.Text = ToolTip1.GetToolTip(Label3)
        Label93.Location = New Point(Label3.Location.X - 430, Label3.Location.Y - 150)
        Label93.Show()
    End Sub

    Private Sub label3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseLeave
        Label93.Hide()
    End Sub


    Private Sub Label190_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label190.MouseEnter
        If Explains = 0 Then Exit Sub
        Label93.Text = ToolTip1.GetToolTip(Label190)
        Label93.Location = New Point(Label190.Location.X - 150, Label190.Location.Y + 30)
        Label93.Show()
    End Sub

    Private Sub Label190_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label190.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Button8.Enabled = False
        ' Busy is -1 and Button8 is disabled only while Form20 is being shown or closed; both
        ' branches restore Busy to 0 and re-enable the button, so each click toggles Form20.
        Busy = -1
        If Form20.Visible Then
            Form20.Close()
            Button8.Enabled = True
            Busy = 0
        Else
            Form20.Show()
            Button8.Enabled = True
            Busy = 0
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Clicks on the column header row (index -1) are ignored; the row and column used below
        ' come from CurrentCell, not from e.
        If e.RowIndex < 0 Then Exit Sub
        Dim i, j, y, x0 As Integer


        y = DataGridView1.CurrentCell.RowIndex
        j = DataGridView1.CurrentCell.ColumnIndex

        ' Columns 3, 8 and 13, the fourth column of each block, toggle a plus mark: a single space
        ' becomes "+", and any other value, including "+" and the empty string the reset writes,
        ' becomes a space.
        If (j = 3) Or (j = 8) Or (j = 13) Then
            If DataGridView1.Rows.Item(y).Cells(j).Value = " " Then
                DataGridView1.Rows.Item(y).Cells(j).Value = "+"
            Else
                DataGridView1.Rows.Item(y).Cells(j).Value = " "
            End If
            DataGridView1.Rows.Item(y).Cells(j).Selected = False
        End If

        ' Columns 0, 5 and 10 delete one entry from that block: the block's four cells in every
        ' lower row move up by one and the last row's block is blanked. With six rows, a click on
        ' row 2 of column 5 copies rows 3 to 5, columns 5 to 8, into rows 2 to 4 and clears row 5.
        If (j = 0) Or (j = 5) Or (j = 10) Then
            For i = y To DataGridView1.RowCount - 2
                For x0 = j To j + 3
                    DataGridView1.Rows.Item(i).Cells(x0).Value = DataGridView1.Rows.Item(i + 1).Cells(x0).Value
                Next x0
            Next i
            For x0 = j To j + 3
                DataGridView1.Rows.Item(DataGridView1.RowCount - 1).Cells(x0).Value = ("")
            Next x0
            DataGridView1.Rows.Item(y).Cells(j).Selected = False
        End If


        ' Runs after any cell click, not only the two column kinds above. The first click while
        ' Button2 is hidden clears Form1, hides its Label29 and shows Button2; once Button2 is
        ' visible, further clicks stop here.
        If Button2.Visible = True Then Exit Sub
        Form1.clear()
        Form1.Label29.Visible = False
        Button2.Visible = True

        ' Same condition as in the reset: FirstTime and send are zeroed only while Form1.Button10
        ' is showing.
        If Form1.Button10.Visible = True Then
            FirstTime = 0
            send = 0
        End If

    End Sub

End Class
