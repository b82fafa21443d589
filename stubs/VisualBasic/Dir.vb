' Stand-in for Microsoft.VisualBasic's Dir, compiled into the Visual Basic programs: under Mono
' "c:\turbo\bmp\tmp1.bmp" is one file name in the current folder, and Mono's Dir gives that whole
' name where Windows gives "tmp1.bmp"; Mono also gives the names in the folder's own order, where
' Windows (NTFS) gives them in name order, letters taken as capitals. The programs' Dir calls find
' this module first; it hands on to the real Dir for all the names of a search and gives them one
' by one as Windows does: the part after the last "\", in name order.
Friend Module DirStandIn
    Private Found As New Queue(Of String)

    Friend Function Dir(PathName As String, Optional Attributes As FileAttribute = FileAttribute.Normal) As String
        Dim Names As New List(Of String)
        Dim Name As String = FileSystem.Dir(PathName, Attributes)
        Do While Name <> ""
            Names.Add(Mid(Name, InStrRev(Name, "\") + 1))
            Name = FileSystem.Dir()
        Loop
        Names.Sort(StringComparer.OrdinalIgnoreCase)
        Found = New Queue(Of String)(Names)
        Return Dir()
    End Function

    Friend Function Dir() As String
        Return If(Found.Count = 0, "", Found.Dequeue())
    End Function
End Module
