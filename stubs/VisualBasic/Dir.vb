' Stand-in for Microsoft.VisualBasic's Dir, compiled into the Visual Basic programs: under Mono
' "c:\turbo\bmp\tmp1.bmp" is one file name in the current folder, and Mono's Dir gives that whole
' name where Windows gives "tmp1.bmp". The programs' Dir calls find this module first; it hands
' on to the real Dir and gives the Windows result, the part after the last "\".
Friend Module DirStandIn
    Friend Function Dir(PathName As String, Optional Attributes As FileAttribute = FileAttribute.Normal) As String
        Return NameOnly(FileSystem.Dir(PathName, Attributes))
    End Function

    Friend Function Dir() As String
        Return NameOnly(FileSystem.Dir())
    End Function

    Private Function NameOnly(Found As String) As String
        Return Mid(Found, InStrRev(Found, "\") + 1)
    End Function
End Module
