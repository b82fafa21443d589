''' <summary>
''' Builds a price table for the saved combinations stored in the file named by FormFileName, which
''' is read one byte per record. A 4-byte header value read with CvI gives the offset where the
''' combination area starts. The load handler then walks that area backward from the end of the file
''' in 546-byte blocks, each holding a 26×21 grid of marks. It makes two passes: the first counts
''' the marked blocks to size the grid, and the second decodes each block into counts that are
''' looked up in tbl and priced. Each row shows its price, and Label15 shows the total.
''' </summary>
Public Class Form47
    Dim Combinations As Integer
    Dim g, i, j, k, m, x, y, t, d, tp, dp, f As Integer
    Dim RavTur, Shitot As Integer
    Dim TotalPrice As Long
    Dim TmpStr As String
    Private Sub Form47_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim fil1%, lnn$, FileSize%
        Dim dat1$
        Dim CurrentVersionNumber As Integer
        Dim Total As Long

        Dim arRav(26, 21) As Integer


        fil1 = FreeFile()

        ' dat1 is preset to one character, so each fixed-length FileGet reads exactly one record,
        ' which is one byte.
        dat1 = " "
        lnn = ""

        'לשאוב את גרסת קובץ התוכניות
        FileOpen(fil1, FormFileName, OpenMode.Random, , , RecordLength:=1)
        ' The Finally closes fil1 on every path, including when a read throws partway through.
        Try

        For j = 3 To 6
            FileGet(fil1, dat1, j, True)
            lnn = lnn + dat1         'נתונים כולל הכל מוצג במשתנה זה. וחלוקה לנתונים תהיה משתנה זה.
        Next

        ' Bytes 3 to 6 hold the offset where the combination area starts.
        CurrentVersionNumber = CvI(lnn)


        ' If getting the size fails, FileSize stays 0 and both size checks below skip all reading.
        Try
            Dim info As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(FormFileName)

            FileSize = info.Length
        Catch ex As Exception
        End Try

        If FileSize >= (CurrentVersionNumber + 1 + 172 + 546) Then
            'כשיש כבר את הגרסא המעודכנת בקובץ התוכניות

            Shitot = 0
            k = 0
            ' Each step moves back one 546-byte block. Position FileSize-420 is byte 126 of the
            ' last block, so j, j-1 and j-2 are grid cells 22, 21 and 20 of row 5.
            For j = FileSize - (416 + 4) To CurrentVersionNumber + 1 + 172 Step -546
                k = k + 1
                lnn = ""
                For i = j To j - 2 Step -1
                    FileGet(fil1, dat1, i, True)
                    lnn = lnn + dat1         'נתונים כולל הכל מוצג במשתנה זה. וחלוקה לנתונים תהיה משתנה זה.
                Next

                If InStr(lnn, Chr256(1)) Then Shitot = Shitot + 1
            Next
        End If

        Combinations = Shitot

        ' RowCount is set only when there is at least one row.
        If Shitot > 0 Then DataGridView1.RowCount = Shitot
        DataGridView1.ColumnCount = 6

        '''''''''' בניית טבלה, כותרות ורוחבי עמודות '''''''''''''''
        If DataGridView1.Rows.Count > 0 Then DataGridView1.Rows(0).HeaderCell.Style.BackColor = Color.AliceBlue
        DataGridView1.Columns(0).Name = "תוכנית"
        DataGridView1.Columns(1).Name = "משולשים"
        DataGridView1.Columns(2).Name = "כפולים"
        DataGridView1.Columns(3).Name = "נפילות"
        DataGridView1.Columns(4).Name = "טורים"
        DataGridView1.Columns(5).Name = "מחיר"

        DataGridView1.Columns(0).Width = 56
        DataGridView1.Columns(1).Width = 56
        DataGridView1.Columns(2).Width = 56
        DataGridView1.Columns(3).Width = 56
        DataGridView1.Columns(4).Width = 56
        DataGridView1.Columns(5).Width = 85

        For i = 0 To Combinations - 1
            DataGridView1.Rows(i).Height = 17
        Next
        Total = 0

        '''''''''''''''''''''''''''' זהה להדפסה '''''''''''''

        If FileSize >= (CurrentVersionNumber + 1 + 172 + 546) Then 'בדיקה מאד חשובה שאין באגים במחיר

            Shitot = 0
            k = 0
            ' This pass uses the same order as the counting pass, so k numbers the same blocks,
            ' with k=1 being the block at the end of the file.
            For j = FileSize - (416 + 4) To CurrentVersionNumber + 1 + 172 Step -546
                k = k + 1
                lnn = ""
                For i = j To j - 2 Step -1
                    FileGet(fil1, dat1, i, True)
                    lnn = lnn + dat1         'נתונים כולל הכל מוצג במשתנה זה. וחלוקה לנתונים תהיה משתנה זה.
                Next

                If InStr(lnn, Chr256(1)) Then
                    Shitot = Shitot + 1

                    ' The grid is cleared for each block so that marks from the previous block do
                    ' not carry over.
                    ReDim arRav(26, 21)

                    i = 0
                    For y = 1 To 21
                        For x = 1 To 26
                            i = i + 1
                            ' Block k starts at FileSize-546*k+1. Byte i maps to row (i-1)\26+1
                            ' and column (i-1) Mod 26+1.
                            FileGet(fil1, dat1, FileSize - 546 * k + i, True)     'כפל
                            If dat1 = Chr256(1) Then arRav(x, y) = -1
                        Next
                    Next

                    t = 0 : d = 0 : tp = 0 : dp = 0
                    ' טור ראשון:

                    RavTur = 1
                    ' For rows 5 to 21, the number of marks in columns 20-22 sets the count: 3
                    ' makes a triple and 2 makes a double.
                    For y = 5 To 21


                        m = 0 'רב טורים
                        For x = 20 To 22
                            If arRav(x, y) Then m = m + 1
                        Next

                        ' When column 23 is marked, the row multiplies RavTur by its mark count
                        ' and is counted in tp/dp instead of t/d. For example, two such rows with
                        ' 3 and 2 marks give RavTur=6.
                        If arRav(23, y) Then  'פה מסמנים מה ככפול\משולש ובכמה מהמנים כרב המנים
                            If m > 0 Then RavTur = RavTur * m
                            If m = 3 Then tp = tp + 1 Else If m = 2 Then dp = dp + 1
                        Else
                            If m = 3 Then t = t + 1 Else If m = 2 Then d = d + 1
                        End If
                    Next

                    ' Any mark in row 21, columns 20-22, selects Toto17Price below instead of
                    ' TotoPrice.
                    m = 0
                    For x = 20 To 22


                        If arRav(x, 21) Then m = m + 1
                    Next


                    g = d + t   ' הערכה בלבד
                    ' The first of columns 16, 18 or 20 in row 1 that is marked sets f to 4, 3 or
                    ' 2. If none is marked, f is 1.
                    If arRav(16, 1) Then
                        f = 4
                    Else
                        If arRav(18, 1) Then f = 3 Else If arRav(20, 1) Then f = 2 Else f = 1
                    End If

                    If tbl(f, t, d, 1) Then
                        ' The first block found goes to the last row, so the rows list the blocks
                        ' in reverse of the scan order.
                        DataGridView1.Rows(Combinations - Shitot).Cells(0).Value = Combinations - Shitot + 1
                        DataGridView1.Rows(Combinations - Shitot).Cells(1).Value = t + tp
                        DataGridView1.Rows(Combinations - Shitot).Cells(2).Value = d + dp
                        DataGridView1.Rows(Combinations - Shitot).Cells(3).Value = f
                        DataGridView1.Rows(Combinations - Shitot).Cells(4).Value = tbl(f, t, d, 1) * RavTur

                        If m Then
                            ' The price is kept in hundredths as a Long, so the multiplications
                            ' stay whole numbers.
                            TotalPrice = CLng((Toto17Price * 100))
                        Else
                            TotalPrice = CLng((TotoPrice * 100))
                        End If

                        TotalPrice = TotalPrice * tbl(f, t, d, 1) * RavTur
                        Total = Total + TotalPrice

                        TmpStr = Str(TotalPrice)


                        ' Str adds a leading space, so 1250 becomes " 1250", which gives "12" +
                        ' "." + "50". Values of 99 or less keep the raw Str form.
                        If TotalPrice > 99 Then TmpStr = Mid$(Str(TotalPrice), 2, Len(Str(TotalPrice)) - 3) + "." + Mid$(Str(TotalPrice), Len(Str(TotalPrice)) - 1, 2)

                        DataGridView1.Rows(Combinations - Shitot).Cells(5).Value = TmpStr

                    End If


                    ' Odd values of Shitot colour rows 0, 2, 4 and so on, which gives alternating
                    ' bands.
                    If Shitot Mod 2 Then
                        DataGridView1.Rows(Shitot - 1).DefaultCellStyle.BackColor = Color.SkyBlue
                    End If

                End If
            Next
        End If

        TmpStr = Str(Total)
        If Total > 99 Then TmpStr = Mid$(Str(Total), 2, Len(Str(Total)) - 3) + "." + Mid$(Str(Total), Len(Str(Total)) - 1, 2)
        Label15.Text = TmpStr

        Finally
            FileClose(fil1)
        End Try


    End Sub

    ''' <summary>
    ''' Combines the first four characters, least significant first. For example, the codes 16, 2,
    ''' 0, 0 give 16+512=528.
    ''' </summary>
    Private Function CvI(ByRef dat4 As String) As Integer
        Dim k, k1, k2, k3 As Integer
        k = Asc(Mid$(dat4, 1, 1))
        k1 = Asc(Mid$(dat4, 2, 1)) * 256
        k2 = Asc(Mid$(dat4, 3, 1)) * 65536
        k3 = Asc(Mid$(dat4, 4, 1)) * 16777216

        CvI = k + k1 + k2 + k3


    End Function
End Class
