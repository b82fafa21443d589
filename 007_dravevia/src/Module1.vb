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
    Public gMax, GaseMax, Get1Min, SignMin, SignMax As Integer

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

    ' The number of forms of a system of g games with Sign signs, guess Gase, get get1.
    Public Function FirstRecNew(ByVal g As Integer, ByVal Sign As Integer, ByVal Gase As Integer, ByVal get1 As Integer, ByVal mode As Integer) As Integer
        Return 0
    End Function

    Public Function FirstRecNituh(ByVal g As Integer, ByVal Sign As Integer, ByVal Gase As Integer, ByVal get1 As Integer) As Integer
        Return 0
    End Function
End Module
