' The Toto reduction tables of Module1 (tbl, tblT, tblT4 and their groups), worked out from the
' screens that read them (Form39, Form46, Form47). A system is a set of columns of a base of t
' triples (3 signs a game) and d doubles (2 signs), the triples first; a column with k errors is
' one that differs from the result in k games.
Partial Module Module1
    ' The most work a system is worked out with (the results to cover times the results one column
    ' covers, and the results of the base), so that the tables are filled in about a second when a
    ' screen that reads them first opens: a larger system stays 0, which the screens show as no system.
    Const TotoWork As Integer = 300000

    Private TotoRadix(15), TotoPlace(15), TotoGames As Integer

    ''' <summary>
    ''' Fills the tables once, before the first of the screens that read them opens. tbl(f, t, d, 1) is the number of columns of a system of t triples
    ''' and d doubles: f = 5 the full system (3^t * 2^d), f = 1 to 4 a reduction that keeps every
    ''' result within f errors of one of its columns, f = 0 the one-error reduction "1:3", a third
    ''' of the full system (the columns whose triple signs add up to a multiple of 3: changing one
    ''' triple brings any result into it). tblT(t, d, group, 1) is the conditional system ("תנאי +"):
    ''' with a priority column marked, a result that differs from it in at most MaxErrorsT(group)
    ''' games is within one error of a column. tblT4(t, d, group, 1 and 2) is the diamond of 11
    ''' games: results that differ from the priority column in MinErrorsT4 to MaxErrorsT4 games.
    ''' </summary>
    Public Sub FillTotoTables()
        Dim t, d, f, grp As Integer
        If Groups > 0 Then Exit Sub
        Groups = 6
        ReDim tblT(16, 16, Groups, 2), MaxErrorsT(Groups)
        For grp = 1 To Groups
            MaxErrorsT(grp) = grp + 1
        Next
        Groups4 = 1
        ReDim tblT4(11, 11, Groups4, 2), MaxErrorsT4(Groups4), MinErrorsT4(Groups4)
        MinErrorsT4(1) = 4 : MaxErrorsT4(1) = 7
        For t = 0 To 16
            For d = 0 To 16 - t
                If t + d > 0 Then tbl(5, t, d, 1) = 3 ^ t * 2 ^ d
                If t > 0 And t + d > 1 Then tbl(0, t, d, 1) = 3 ^ (t - 1) * 2 ^ d
                For f = 1 To 4
                    If f < t + d Then tbl(f, t, d, 1) = TotoCover(t, d, f, 0, t + d)
                Next
                For grp = 1 To Groups
                    If MaxErrorsT(grp) < t + d Then tblT(t, d, grp, 1) = TotoCover(t, d, 1, 0, MaxErrorsT(grp))
                Next
                If t + d = 11 Then
                    For grp = 1 To Groups4
                        tblT4(t, d, grp, 1) = TotoCover(t, d, 1, MinErrorsT4(grp), MaxErrorsT4(grp))
                        tblT4(t, d, grp, 2) = tblT4(t, d, grp, 1)
                    Next
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' The columns of a greedy covering, with radius Errors, of the results of t triples and d
    ''' doubles that differ from the priority column (all signs 0) in Lo to Hi games: each time the
    ''' column that covers most results not yet covered. 0 when it is more work than TotoWork.
    ''' </summary>
    Private Function TotoCover(ByVal t As Integer, ByVal d As Integer, ByVal Errors As Integer, ByVal Lo As Integer, ByVal Hi As Integer) As Integer
        Dim i, j, k, n, w, c, Best, Left, Columns, All As Integer
        TotoGames = t + d
        For i = 0 To TotoGames - 1
            TotoRadix(i) = If(i < t, 3, 2)
            TotoPlace(i) = If(i = 0, 1, TotoPlace(i - 1) * TotoRadix(i - 1))
        Next
        ' How many results differ in k games: the coefficients of (1 + 2x)^t (1 + x)^d.
        Dim Weight(TotoGames) As Long
        Weight(0) = 1
        For i = 0 To TotoGames - 1
            For k = i + 1 To 1 Step -1
                Weight(k) += Weight(k - 1) * (TotoRadix(i) - 1)
            Next
        Next
        Dim Targets As Long = 0, Ball As Long = 0, Inside As Long = 0
        For k = 0 To TotoGames
            If k <= Hi Then Inside += Weight(k)
            If k >= Lo And k <= Hi Then Targets += Weight(k)
            If k <= Errors Then Ball += Weight(k)
        Next
        All = 3 ^ t * 2 ^ d
        If Targets * Ball > TotoWork Or All > TotoWork Then Return 0

        ' Score(w) is the number of targets not yet covered that column w covers.
        Dim Score(All - 1) As Integer, Target(All - 1) As Boolean
        Dim Near(Ball - 1), Far(Ball - 1), Tops(Inside - 1) As Integer
        n = 0
        TotoBall(0, 0, Hi, Tops, n)
        Left = 0
        For i = 0 To n - 1
            w = Tops(i)
            If TotoErrors(w) >= Lo Then
                Target(w) = True
                Left += 1
                ' Of the whole base, every column covers a ball.
                If Inside = All And Lo = 0 Then
                    Score(w) = Ball
                Else
                    k = 0
                    TotoBall(w, 0, Errors, Near, k)
                    For j = 0 To k - 1
                        Score(Near(j)) += 1
                    Next
                End If
            End If
        Next
        ' Columns by the number of targets they still cover, taken from the highest; an entry
        ' whose score has dropped since is passed over.
        Dim Bucket(Ball) As Stack(Of Integer)
        For j = 0 To Ball
            Bucket(j) = New Stack(Of Integer)
        Next
        For w = All - 1 To 0 Step -1
            If Score(w) > 0 Then Bucket(Score(w)).Push(w)
        Next
        Best = Ball
        Columns = 0
        Do While Left > 0
            If Bucket(Best).Count = 0 Then Best -= 1 : Continue Do
            c = Bucket(Best).Pop()
            If Score(c) <> Best Then Continue Do
            Columns += 1
            n = 0
            TotoBall(c, 0, Errors, Near, n)
            For i = 0 To n - 1
                w = Near(i)
                If Target(w) Then
                    ' Covered now: it counts no more for the columns around it.
                    Target(w) = False
                    Left -= 1
                    k = 0
                    TotoBall(w, 0, Errors, Far, k)
                    For j = 0 To k - 1
                        Score(Far(j)) -= 1
                        If Score(Far(j)) > 0 Then Bucket(Score(Far(j))).Push(Far(j))
                    Next
                End If
            Next
        Loop
        Return Columns
    End Function

    ' Puts the results within Errors errors of w, changing games From on, into Into from Count on.
    Private Sub TotoBall(ByVal w As Integer, ByVal From As Integer, ByVal Errors As Integer, ByVal Into() As Integer, ByRef Count As Integer)
        Dim p, v, Sign As Integer
        Into(Count) = w
        Count += 1
        If Errors = 0 Then Exit Sub
        For p = From To TotoGames - 1
            Sign = (w \ TotoPlace(p)) Mod TotoRadix(p)
            For v = 0 To TotoRadix(p) - 1
                If v <> Sign Then TotoBall(w + (v - Sign) * TotoPlace(p), p + 1, Errors - 1, Into, Count)
            Next
        Next
    End Sub

    ' The games in which w differs from the priority column.
    Private Function TotoErrors(ByVal w As Integer) As Integer
        Dim p As Integer
        For p = 0 To TotoGames - 1
            If (w \ TotoPlace(p)) Mod TotoRadix(p) Then TotoErrors += 1
        Next
    End Function
End Module
