' The program's globals: what the forms share and no form declares. Form1 fills at start what
' the start needs (the byte table, the version, the settings from the registry).
Module Module1
    ' The timers that the forms start and Form1 serves.
    Public Tmr1 As New Timer, Tmr3 As New Timer, Tmr4 As New Timer, Tmr5 As New Timer, Tmr32 As New Timer

    ' State shared by the screens.
    Public FirstTime, send, Busy, Explains, NoOfBlink, PlansInFlow, FormNo, DoNotDelete As Integer
    Public ItemToBlink As String = ""
    Public FirstScan, LastScan, NoOffFiles, PlaneFromInternet, LastForm, form, Printing As Integer
    Public FileName, FormFileName, T0Dat, systemstr, ChoosForCheck As String
    Public InterNet, AutoChangingScan, AudioSpk, WrongDir, Com12Inf, Situation As Integer
    Public LastPlanInInternet, LastNewMessages, TbPerFormSimpleLoto14, TmpIncome As Integer
    Public PortName As String = "COM0"
    Public ShkalimPerForm(0) As Single

    ' Prices, kept in the registry.
    Public TotoPrice, Toto17Price, LotoPrice As Double

    ' The byte table and the version that the records carry (bytes 2 and 3 of the header).
    Public Chr256(0 To 256) As Char
    Public VersionChr, VersionChrIn, VersionStr As String
    Public VersionIn(1) As Integer

    ' The slip being edited: its marks and, for Winner slips, the games and the week's programme.
    Public XYmarks(50, 50) As Integer
    Public GameNumDay(32, 1) As Integer
    Public Loto, Keno, L777, MaxNumbers, ShitatHutz, DefaultPrinter, LotoRed, LotoGreen, LotoBlue As Integer
    Public GameNo, MaxGame, DayOfWeekNum, WlabelBeforeGame1, Winer255Or360, DayWinnerData As Integer
    ' The day of the Winner games chosen, 1 (Sunday) to 7: today until a day is marked (Form58).
    Public WinnerDay As Integer = Today.DayOfWeek + 1
    Public GameNumberChoose, TimeWinnerData, LineFileByDay, FileToDownLaod As String
    ' InterNet counts the failed reads from 1 on; from InterNetMax the internet counts as off.
    Public InterNetMax As Integer = 5
    Public TochniaW2(6, 360, 16) As String
    Public Lines2(6, 360, 3) As Single
    Public NoTogetherTbl(6, 360, 1) As Integer
    Public NoTogether2(10000) As Integer
    Public PointerNoTogether2 As Integer
    Public ExistFile(8) As Boolean
    Public DaysProblem As Boolean
    Public WinerGame2(32, 2) As Integer
    Public Tmp1X2(3) As Object
    Public WinBig100(9, 99), TozLeKvutsa(9) As Integer

    ' The internet exchange: servers, account and this station.
    Public Ftp1Public, Ftp2Plans, Ftp3Mails, Http1Public, Http2Plans, User1, Passw1 As String
    Public Station As String = "00000"

    ' Toto reduction systems: for triples, doubles and a group, the forms of the system.
    Public tbl(5, 16, 16, 2) As Integer
    Public Groups, Groups4 As Integer
    Public tblT(16, 16, 0, 2), tblT4(11, 11, 0, 2) As Integer
    Public MaxErrorsT(0), MaxErrorsT4(0), MinErrorsT4(0) As Integer
    ' The limits of the systems that the screens list: g up to 33 games or signs (Form40's
    ' Millionaire, 11 games of 3 signs; a Winner slip holds 32), guess up to 11 (Form49's boxes 1
    ' to 11; Form38's 10 games a form needs guess 10 and 11), get from 2 (Form38 and Form40 begin
    ' there), 2 to 12 numbers a line (Form40's 2 games a line, Form45's 12-number Lotto).
    Public gMax As Integer = 33, GaseMax As Integer = 11, Get1Min As Integer = 2, SignMin As Integer = 2, SignMax As Integer = 12

    ' The terminal and the expiry date that printing checks (Form35.4.vb).
    Public Terminal, YearOff, MonthOff, DayOff, YearNow, MonthNow, DayNow As Integer
    Public DayNowIn2YearsLoto, DayOffIn2YearsLoto As Integer
    Public DaysMonth(12) As Integer
    Public DateTimeCode As String

    ' The reset screen of the service screen (Button14): default1's own form1, the instance its
    ' deletenames screen reports to.
    Public ReadOnly Property default1 As Global.default1.form1
        Get
            Return Global.default1.My.MyProject.Forms.form1
        End Get
    End Property

    ' The number of forms of a system of g games with Sign signs, guess Gase, get get1: lines of
    ' Sign out of the g so that, when Gase of the g come right, some line holds get1 of them. 0
    ' when there is no such system (get more than a line or the guess holds, or the g fit in one
    ' line). Both modes give the number; mode 0 is only asked whether the system exists.
    Public Function FirstRecNew(ByVal g As Integer, ByVal Sign As Integer, ByVal Gase As Integer, ByVal get1 As Integer, ByVal mode As Integer) As Integer
        If get1 < 1 Or get1 > Sign Or Sign >= g Or Gase < get1 Or Gase > g Or g > 40 Then Return 0
        Return CInt(Math.Min(SystemLines(g, Sign, Gase, get1), Integer.MaxValue))
    End Function

    Private Const NoLines As Long = Long.MaxValue \ 4
    Private LinesFound As New Dictionary(Of Integer, Long)

    ' The fewest lines of k out of n found so that every t of the n meet a line in p: the smaller
    ' of two splits (lines without the last number, and lines of k - 1 with it for t - 1 and
    ' p - 1; or the n in two parts, one of which holds t1 or t2 of the t, t1 + t2 = t + 1) and,
    ' for small n, a greedy choice of lines. Kept, as the screens ask again and again.
    Private Function SystemLines(ByVal n As Integer, ByVal k As Integer, ByVal t As Integer, ByVal p As Integer) As Long
        If t > n Then Return 0
        If p <= 0 Then Return 1
        If p > k Or p > t Then Return NoLines
        If k >= n Or k - (n - t) >= p Then Return 1
        If t = k And p = k Then Return Binomial(n, k)
        Dim key As Integer = ((n * 64 + k) * 64 + t) * 64 + p
        If LinesFound.ContainsKey(key) Then Return LinesFound(key)
        Dim best As Long = SystemLines(n - 1, k, t, p) + SystemLines(n - 1, k - 1, t - 1, p - 1)
        For n1 As Integer = 1 To n - 1
            For t1 As Integer = 1 To t
                best = Math.Min(best, SystemLines(n1, k, t1, p) + SystemLines(n - n1, k, t + 1 - t1, p))
            Next
        Next
        If n <= 16 AndAlso Binomial(n, k) * Binomial(n, t) <= 40000 Then best = Math.Min(best, GreedyLines(n, k, t, p).Count)
        LinesFound(key) = best
        Return best
    End Function

    ' The lines that SystemLines counts, as bit masks of the n (bit 0 the first): the first of its
    ' choices that gives its number. A line of fewer than k (a part smaller than a line) holds the
    ' whole part.
    Private Function LinesOf(ByVal n As Integer, ByVal k As Integer, ByVal t As Integer, ByVal p As Integer) As List(Of Integer)
        Dim best As Long = SystemLines(n, k, t, p), lines As New List(Of Integer)
        If t > n Then Return lines
        If p <= 0 Or k >= n Or k - (n - t) >= p Then lines.Add((1 << Math.Min(k, n)) - 1) : Return lines
        If t = k And p = k Then Return Enumerable.Range(0, 1 << n).Where(Function(m) Bits(m) = k).ToList()
        If SystemLines(n - 1, k, t, p) + SystemLines(n - 1, k - 1, t - 1, p - 1) = best Then
            lines = LinesOf(n - 1, k, t, p)
            lines.AddRange(LinesOf(n - 1, k - 1, t - 1, p - 1).Select(Function(m) m Or 1 << (n - 1)))
            Return lines
        End If
        For n1 As Integer = 1 To n - 1
            For t1 As Integer = 1 To t
                If SystemLines(n1, k, t1, p) + SystemLines(n - n1, k, t + 1 - t1, p) = best Then
                    lines = LinesOf(n1, k, t1, p)
                    lines.AddRange(LinesOf(n - n1, k, t + 1 - t1, p).Select(Function(m) m << n1))
                    Return lines
                End If
            Next
        Next
        Return GreedyLines(n, k, t, p)
    End Function

    ' Takes line after line the one that meets most of the t-sets not yet met in p.
    Private Function GreedyLines(ByVal n As Integer, ByVal k As Integer, ByVal t As Integer, ByVal p As Integer) As List(Of Integer)
        Dim lines As New List(Of Integer), sets As New List(Of Integer), chosen As New List(Of Integer)
        For m As Integer = 0 To (1 << n) - 1
            If Bits(m) = k Then lines.Add(m)
            If Bits(m) = t Then sets.Add(m)
        Next
        Dim meets(lines.Count - 1) As List(Of Integer), metBy(sets.Count - 1) As List(Of Integer)
        Dim gain(lines.Count - 1) As Integer, done(sets.Count - 1) As Boolean
        For j As Integer = 0 To sets.Count - 1 : metBy(j) = New List(Of Integer) : Next
        For i As Integer = 0 To lines.Count - 1
            meets(i) = New List(Of Integer)
            For j As Integer = 0 To sets.Count - 1
                If Bits(lines(i) And sets(j)) >= p Then meets(i).Add(j) : metBy(j).Add(i)
            Next
            gain(i) = meets(i).Count
        Next
        Dim left As Integer = sets.Count
        Do While left > 0
            Dim top As Integer = 0
            For i As Integer = 1 To lines.Count - 1
                If gain(i) > gain(top) Then top = i
            Next
            chosen.Add(lines(top))
            For Each j As Integer In meets(top)
                If Not done(j) Then
                    done(j) = True : left -= 1
                    For Each i As Integer In metBy(j) : gain(i) -= 1 : Next
                End If
            Next
        Loop
        Return chosen
    End Function

    Private Function Bits(ByVal m As Integer) As Integer
        Do While m <> 0 : Bits += 1 : m = m And (m - 1) : Loop
    End Function

    Private Function Binomial(ByVal n As Integer, ByVal k As Integer) As Long
        Binomial = 1
        For i As Integer = 1 To k : Binomial = Binomial * (n - k + i) \ i : Next
    End Function

    ' The most work an analysis is worked out with (the draws of the g times the lines and the
    ' classes), about a second: a larger system has none, and Form50 shows its notice.
    Const NituhWork As Long = 80000000
    Private NituhOf As String = ""

    ' The first record of the system's analysis in c:\turbo007\tmp.msg (Form50): 1 when Nituh
    ' wrote it last, else 0.
    Public Function FirstRecNituh(ByVal g As Integer, ByVal Sign As Integer, ByVal Gase As Integer, ByVal get1 As Integer) As Integer
        Return IIf(NituhOf = g & "," & Sign & "," & Gase & "," & get1, 1, 0)
    End Function

    ''' <summary>
    ''' Works out the analysis of the system from its lines (LinesOf, a short line filled up with
    ''' the first numbers it lacks) into c:\turbo007\tmp.msg from record 1, a 5-byte record for
    ''' each h hits of the g and each class c from 0 to the smaller of h and Sign, in Form50's order:
    ''' the percent (cut down) of the h of the g at which a line holds c of them or more, then the
    ''' fewest and the most such lines (2 bytes each, low byte first).
    ''' </summary>
    Public Sub Nituh(ByVal g As Integer, ByVal Sign As Integer, ByVal Gase As Integer, ByVal get1 As Integer)
        Dim h, c, w, FreeFl As Integer
        NituhOf = ""
        If (FirstRecNew(g, Sign, Gase, get1, 1) + Sign) * 2 ^ g > NituhWork Then Exit Sub
        Dim Lines As List(Of Integer) = LinesOf(g, Sign, Gase, get1)
        For i As Integer = 0 To Lines.Count - 1
            For j As Integer = 0 To g - 1
                If Bits(Lines(i)) < Sign Then Lines(i) = Lines(i) Or 1 << j
            Next
        Next
        Dim Sets(g, Sign), Least(g, Sign), Most(g, Sign), Held(Sign) As Integer
        For h = 0 To g
            For c = 0 To Sign : Least(h, c) = Lines.Count : Next
        Next
        For Draw As Integer = 0 To (1 << g) - 1
            h = Bits(Draw)
            Array.Clear(Held, 0, Sign + 1)
            For Each m As Integer In Lines : Held(Bits(Draw And m)) += 1 : Next
            w = 0
            For c = Sign To 0 Step -1
                w += Held(c)
                If c <= h Then
                    If w > 0 Then Sets(h, c) += 1
                    Least(h, c) = Math.Min(Least(h, c), w) : Most(h, c) = Math.Max(Most(h, c), w)
                End If
            Next
        Next
        FreeFl = FreeFile()
        FileOpen(FreeFl, "c:\turbo007\tmp.msg", OpenMode.Random, , , 5)
        w = 0
        For h = 0 To g
            For c = 0 To Math.Min(h, Sign)
                w += 1
                FilePut(FreeFl, Chr256(100 * Sets(h, c) \ Binomial(g, h)) & Chr256(Least(h, c) Mod 256) & Chr256(Least(h, c) \ 256) & Chr256(Most(h, c) Mod 256) & Chr256(Most(h, c) \ 256), w, True)
            Next
        Next
        FileClose(FreeFl)
        NituhOf = g & "," & Sign & "," & Gase & "," & get1
    End Sub

    ' The size of the image (bytes 3 to 6, low byte first): the record starts after it.
    Public Function RecordAt(ByVal FreeFl As Integer) As Integer
        Dim Chr As String = " "
        For j As Integer = 6 To 3 Step -1
            FileGet(FreeFl, Chr, j, True)
            RecordAt = RecordAt * 256 + Asc(Chr)
        Next
    End Function

    ' The number text of a line of the program lists (BringNamesFromFiles of Form2, Form4, Form5,
    ' Form17, Form26): all but the program's 66 characters of text after it.
    Public Function ListNumberText(ByVal ListLine As String) As String
        Return Mid(ListLine, 1, Len(ListLine) - 66)
    End Function
End Module
