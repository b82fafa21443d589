' Lists, for a chosen value from 2 to 10, every pairing of g and Gase for which FirstRecNew
' returns a nonzero count, and shows them in a four-column grid. Each numbered button sets get1
' and Sign to its value and then calls ShowTable, which fills TblToShow and copies it into
' DataGridView1. TblToShow is shared form state: ShowTable fills it, and closing the form shrinks
' it back to 2 by 2. Another button sends a fixed spreadsheet file to the shell print verb.
Imports System.ComponentModel

Public Class Form38
    Dim Combinations As Integer
    Dim g, Sign, Gase, get1, i, LastTurim As Integer
    Dim TblToShow(1, 1) As String
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The buttons differ only in this value; get1 and Sign are always set equal before
        ' ShowTable runs, because ShowTable reads both.
        get1 = 2
        Sign = 2
        Call ShowTable()
        DataGridView1.Select()
        Label2.Text = "נחש/קבל - 2 משחקים לטופס"
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        get1 = 3
        Sign = 3
        Call ShowTable()
        DataGridView1.Select()
        Label2.Text = "נחש/קבל - 3 משחקים לטופס"
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        get1 = 4
        Sign = 4
        Call ShowTable()
        DataGridView1.Select()
        Label2.Text = "נחש/קבל - 4 משחקים לטופס"
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        get1 = 5
        Sign = 5
        Call ShowTable()
        DataGridView1.Select()
        Label2.Text = "נחש/קבל - 5 משחקים לטופס"
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        get1 = 6
        Sign = 6
        Call ShowTable()
        DataGridView1.Select()
        Label2.Text = "נחש/קבל - 6 משחקים לטופס"
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        get1 = 7
        Sign = 7
        Call ShowTable()
        DataGridView1.Select()
        Label2.Text = "נחש/קבל - 7 משחקים לטופס"
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        get1 = 8
        Sign = 8
        Call ShowTable()
        DataGridView1.Select()
        Label2.Text = "נחש/קבל - 8 משחקים לטופס"
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        get1 = 9
        Sign = 9
        Call ShowTable()
        DataGridView1.Select()
        Label2.Text = "נחש/קבל - 9 משחקים לטופס"
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        get1 = 10
        Sign = 10
        Call ShowTable()
        DataGridView1.Select()
        Label2.Text = "נחש/קבל - 10 משחקים לטופס"
    End Sub
    Private Sub ShowTable()

        ' The first pass only counts, to size TblToShow. It covers at least every cell the second
        ' pass can keep: Gase starts at 2, which is never above get1, and it has no filters. So
        ' the second pass cannot write past the array.
        Combinations = 0
        For Gase = 2 To GaseMax
            For g = get1 + 1 To gMax
                If FirstRecNew(g, Sign, Gase, get1, 1) <> 0 Then
                    Combinations = Combinations + 1
                End If
            Next
        Next

        ' ReDim takes upper bounds, so this gives Combinations + 1 rows of 4 columns, which is one
        ' spare row.
        ReDim TblToShow(Combinations, 3)

        Combinations = 0
        ' The second pass restarts the count and keeps only entries with Gase below g and a
        ' nonzero result.
        For g = get1 + 1 To gMax
            ' LastTurim resets for each g, so only back-to-back equal results within one g are
            ' dropped. For example, with get1 = 3 and g = 5, results of 10 for Gase 3 and 10 for
            ' Gase 4 give one row, but 10, 12, 10 gives three.
            LastTurim = 0
            For Gase = get1 To GaseMax
                If Gase < g Then
                    If FirstRecNew(g, Sign, Gase, get1, 1) <> 0 Then

                        If FirstRecNew(g, Sign, Gase, get1, 1) <> LastTurim Then
                            ' The integers are stored as their string form, because TblToShow is a
                            ' String array.
                            TblToShow(Combinations, 0) = g
                            TblToShow(Combinations, 1) = Gase
                            TblToShow(Combinations, 2) = get1
                            TblToShow(Combinations, 3) = FirstRecNew(g, Sign, Gase, get1, 1)
                            Combinations = Combinations + 1
                            LastTurim = FirstRecNew(g, Sign, Gase, get1, 1)
                        End If
                    End If
                End If
            Next
        Next
        ' The grid gets exactly the rows the second pass kept, so the spare row of TblToShow is
        ' never shown.
        DataGridView1.RowCount = Combinations
        DataGridView1.ColumnCount = 4
        DataGridView1.Rows(0).HeaderCell.Style.BackColor = Color.AliceBlue
        DataGridView1.Columns(0).Name = "משחקים"
        DataGridView1.Columns(1).Name = "נחש"
        DataGridView1.Columns(2).Name = "קבל"
        DataGridView1.Columns(3).Name = "טפסים"
        DataGridView1.Columns(0).Width = 50
        DataGridView1.Columns(1).Width = 40
        DataGridView1.Columns(2).Width = 40
        DataGridView1.Columns(3).Width = 40


        For i = 0 To Combinations - 1
            DataGridView1.Rows(i).Height = 17
        Next
        For i = 0 To Combinations - 1
            ' Odd-indexed rows are coloured, which gives alternating bands.
            If (i Mod 2) <> 0 Then
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.SkyBlue
            End If
            DataGridView1.Rows(i).Cells(0).Value = TblToShow(i, 0)
            DataGridView1.Rows(i).Cells(1).Value = TblToShow(i, 1)
            DataGridView1.Rows(i).Cells(2).Value = TblToShow(i, 2)
            DataGridView1.Rows(i).Cells(3).Value = TblToShow(i, 3)
        Next

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' This shrinks the table before closing; the Closing handler does the same, which also
        ' covers closing from the window frame.
        ReDim TblToShow(1, 1)
        Me.Close()
    End Sub

    Private Sub Form38_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ReDim TblToShow(1, 1)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim FILE As String = "c:\turbo007\Winner1.xls"
        Dim ps As New ProcessStartInfo
        With ps
            ' The fixed path is handed to the shell with the "print" verb and a hidden window. Any
            ' exception, such as a missing file or no program for the verb, is shown in a message
            ' box and not rethrown.
            .FileName = FILE
            .WindowStyle = ProcessWindowStyle.Hidden
            .Verb = "print"
            .CreateNoWindow = True
            .UseShellExecute = True
        End With

        Try
            Process.Start(ps)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Form38_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The label stays empty until a button picks a value.
        Label2.Text = ""
    End Sub
End Class
