''' <summary>
''' Lets the user pick numbers on a grid of checkboxC controls, either by hand or by random draw,
''' and passes the picks to Form1.CheckLoto777KenoForm as a string of Chr256 codes. A checkboxC's
''' code is Chr256 of its 1-based position among the checkboxC controls in Me.Controls order, so
''' that order decides which box stands for which number. Both buttons hide the two result grids
''' first. The load handler also clears every box and sets the default pick count from Loto.
''' </summary>
Public Class Form51

    ''' <summary>
    ''' Attached at load to CheckBox controls. A left click on one hides both result grids, so old
    ''' results disappear once the selection changes.
    ''' </summary>
    Private Sub MouseClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            DataGridView1.Visible = False
            DataGridView2.Visible = False
        End If
    End Sub

    Private Sub Form51_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        DataGridView1.Visible = False
        DataGridView2.Visible = False
        For Each pg As Control In Me.Controls
            If TypeOf pg Is CheckBox Then AddHandler pg.MouseClick, AddressOf MouseClicked
        Next
        For Each pg As Control In Me.Controls
            If pg.GetType Is GetType(checkboxC) Then
                Dim C8 As checkboxC = pg
                C8.Checked = False
            End If
        Next

        ' Default pick count is 6 when Loto is nonzero, otherwise 7.
        If Loto <> 0 Then NumericUpDown1.Value = 6 Else NumericUpDown1.Value = 7
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        DataGridView1.Visible = False
        DataGridView2.Visible = False

        Dim asp89 As String, BuyurOut18 As Integer, BuyurOut As Integer, BuyurOut8 As Integer, BuyurOut88 As Integer
        ' A 70-character buffer is filled from the left with one code per checked box, then cut
        ' down to the number of codes written.
        asp89 = Space(70)
        BuyurOut18 = 1
        BuyurOut = 0
        BuyurOut8 = 0
        BuyurOut88 = 0
        For Each pg As Control In Me.Controls
            If pg.GetType Is GetType(checkboxC) Then
                BuyurOut8 = BuyurOut8 + 1
                BuyurOut = BuyurOut + 1
                If BuyurOut > 10 Then BuyurOut18 = BuyurOut18 + 1 : BuyurOut = 1
                Dim C8 As checkboxC = pg
                If C8.Checked = True Then
                    BuyurOut88 = BuyurOut88 + 1
                    ' Example: with the 3rd and 12th boxes checked, asp89 becomes Chr256(3) &
                    ' Chr256(12).
                    Mid(asp89, BuyurOut88, 1) = Chr256(BuyurOut8)
                End If
            End If
        Next

        ' If no box is checked, nothing is sent to Form1.
        If BuyurOut88 = 0 Then Exit Sub
        asp89 = Mid(asp89, 1, BuyurOut88)
        Form1.CheckLoto777KenoForm(asp89)
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        DataGridView1.Visible = False
        DataGridView2.Visible = False

        Dim SG8, BuyurOut18 As Integer, BuyurOut As Integer, BuyurOut8 As Integer, BuyurOut88 As Integer, Temp88 As String
        Temp88 = ""
        ' A count of zero or less, or one larger than the number of characters in ChoosForCheck,
        ' falls back to the 6/7 default.
        If NumericUpDown1.Value <= 0 Or NumericUpDown1.Value > Len(ChoosForCheck) Then
            If Loto <> 0 Then NumericUpDown1.Value = 6 Else NumericUpDown1.Value = 7
        End If

        Randomize()
        BuyurOut = Len(ChoosForCheck)
        BuyurOut8 = 0
        Do While BuyurOut8 < NumericUpDown1.Value
            ' Rnd returns a value in [0,1), so SG8 ranges from 1 to Len(ChoosForCheck).
            SG8 = Int(BuyurOut * Rnd()) + 1
            If Temp88 = "" Then
                Temp88 = Temp88 & Mid(ChoosForCheck, SG8, 1)
                BuyurOut8 = BuyurOut8 + 1
            Else
                ' A character that was already drawn is discarded, so the loop ends only once
                ' Temp88 holds NumericUpDown1.Value distinct characters.
                If InStr(Temp88, Mid(ChoosForCheck, SG8, 1)) = 0 Then
                    Temp88 = Temp88 & Mid(ChoosForCheck, SG8, 1)
                    BuyurOut8 = BuyurOut8 + 1
                End If
            End If
        Loop

        BuyurOut18 = 1
        BuyurOut = 0
        BuyurOut8 = 0
        BuyurOut88 = 0
        For Each pg As Control In Me.Controls
            If pg.GetType Is GetType(checkboxC) Then
                BuyurOut8 = BuyurOut8 + 1
                BuyurOut = BuyurOut + 1
                If BuyurOut > 10 Then BuyurOut18 = BuyurOut18 + 1 : BuyurOut = 1
                Dim C8 As checkboxC = pg
                C8.Checked = False
                ' A box is checked when its code is among the drawn characters.
                If InStr(Temp88, Chr256(BuyurOut8)) <> 0 Then C8.Checked = True

            End If
        Next
        Dim asp89 As String
        asp89 = Space(70)
        BuyurOut18 = 1
        BuyurOut = 0
        BuyurOut8 = 0
        BuyurOut88 = 0
        ' The string is rebuilt from the boxes rather than from Temp88, so the codes come out in
        ' control order instead of draw order, the same as Button1's output.
        For Each pg As Control In Me.Controls
            If pg.GetType Is GetType(checkboxC) Then
                BuyurOut8 = BuyurOut8 + 1
                BuyurOut = BuyurOut + 1
                If BuyurOut > 10 Then BuyurOut18 = BuyurOut18 + 1 : BuyurOut = 1
                Dim C8 As checkboxC = pg
                If C8.Checked = True Then
                    BuyurOut88 = BuyurOut88 + 1
                    Mid(asp89, BuyurOut88, 1) = Chr256(BuyurOut8)
                End If
            End If
        Next
        If BuyurOut88 = 0 Then Exit Sub
        asp89 = Mid(asp89, 1, BuyurOut88)
        Form1.CheckLoto777KenoForm(asp89)
    End Sub
End Class
