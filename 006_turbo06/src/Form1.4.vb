' Scans the folder in PathName for files named bmp<number>.bmp, counting the entries and keeping
' the smallest number in FirstScan and the largest in LastScan. The helper functions convert
' between integers and strings of 4 or 2 characters, with the lowest byte stored first.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub FinedBmpFiles()
        Dim NameFinded As String

        Dim FirstDotI As Integer
        ' These starting values are replaced by the first matching number between 0 and 100000.
        LastScan = 0
        FirstScan = 100000
        NoOffFiles = 0
        Application.DoEvents()

        ' Determine what .BMP files are in the bmp folder
        NameFinded = Dir(PathName + "\bmp*.bmp")   ' Retrieve the first entry.
        ' When nothing matches the pattern, both bounds are set to 50000.
        If NameFinded = "" Then
            FirstScan = 50000
            LastScan = 50000
            Exit Sub
        End If

        Do While NameFinded <> ""   ' Start the loop.
            ' The count includes entries that the name check below skips.
            NoOffFiles = NoOffFiles + 1
            FirstDotI = InStr(NameFinded, ".")
            ' The empty Then branch skips the name. For example, "bmp12.bmp" has its dot at
            ' position 6, so Mid(name, 4, 2) gives 12.
            If (Mid(NameFinded, 1, 3) <> "bmp") Or (FirstDotI < 5) Or (Mid(NameFinded, FirstDotI + 1, 3) <> "bmp") Then
            Else
                If Val(Mid(NameFinded, 4, FirstDotI - 4)) > LastScan Then
                    LastScan = CInt(Val(Mid(NameFinded, 4, FirstDotI - 4)))
                End If
                If Val(Mid(NameFinded, 4, FirstDotI - 4)) < FirstScan Then
                    FirstScan = CInt(Val(Mid(NameFinded, 4, FirstDotI - 4)))
                End If
            End If
            Application.DoEvents()
            NameFinded = Dir()   ' Get next entry.
        Loop

    End Sub


    Private Function CvI(ByRef dat4 As String) As Integer
        Dim dat1 As Integer
        Dim dat2 As Integer
        Dim dat3 As Integer
        Dim dat4a As Integer

        dat1 = Asc(Mid(dat4, 1, 1))
        dat2 = Asc(Mid(dat4, 2, 1))
        dat3 = Asc(Mid(dat4, 3, 1))
        dat4a = Asc(Mid(dat4, 4, 1))

        ' The first character is the lowest byte. For example, codes 1,2,0,0 give 1 + 512 = 513.
        CvI = dat1 + dat2 * 256 + dat3 * 65536 + dat4a * 16777216
    End Function

    Private Function CvI2(ByRef dat2 As String) As Integer
        Dim dat1 As Integer
        Dim dat2a As Integer

        dat1 = Asc(Mid(dat2, 1, 1))
        dat2a = Asc(Mid(dat2, 2, 1))
        CvI2 = dat1 + dat2a * 256
    End Function


    Private Function CvS(ByVal int As Integer) As String
        Dim b0 As Integer
        Dim b1 As Integer
        Dim b2 As Integer
        Dim b3 As Integer
        ' Reverses CvI. For example, 513 gives b3=0, b2=0, b1=2 and b0=1.
        b3 = CInt(int \ 16777216)
        int = int - b3 * 16777216
        b2 = CInt(int \ 65536)
        int = int - b2 * 65536
        b1 = CInt(int \ 256)
        int = int - b1 * 256
        b0 = int


        CvS = Chr256(b0) & Chr256(b1) & Chr256(b2) & Chr256(b3)

    End Function

    Private Function CvS2(ByVal int As Integer) As String
        Dim b0 As Integer
        Dim b1 As Integer

        b1 = CInt(int \ 256)
        int = int - b1 * 256
        b0 = int

        CvS2 = Chr256(b0) & Chr256(b1)

    End Function

End Class
