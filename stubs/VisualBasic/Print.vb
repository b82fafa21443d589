' Stand-in for Microsoft.VisualBasic's Print, compiled into dravevia: Mono's run-time library writes
' a file opened for Output in UTF-8, so each character from 128 up takes two bytes, where Windows
' writes one byte a character in the ANSI code page, the one that FileGet and FilePut use here too.
' The library keeps no setting for it, so this module gives the open file a writer in that code page
' (once, through the library's own fields) and hands on to the real Print.
Friend Module PrintStandIn
    Friend Sub Print(FileNumber As Integer, ParamArray Output() As Object)
        Dim Flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Static
        Dim Channel As Object = GetType(FileSystem).GetMethod("GetStream", Flags, Nothing, {GetType(Reflection.Assembly), GetType(Integer)}, Nothing).Invoke(Nothing, {Reflection.Assembly.GetExecutingAssembly(), FileNumber})
        Dim VB6File As Type = Channel.GetType().BaseType
        Dim Ansi As Text.Encoding = Text.Encoding.GetEncoding(Globalization.CultureInfo.CurrentCulture.TextInfo.ANSICodePage)
        If Not Ansi.Equals(VB6File.GetField("m_Encoding", Flags).GetValue(Channel)) Then
            CType(VB6File.GetField("m_sw", Flags).GetValue(Channel), IO.StreamWriter).Flush()
            VB6File.GetField("m_Encoding", Flags).SetValue(Channel, Ansi)
            VB6File.GetField("m_sw", Flags).SetValue(Channel, New IO.StreamWriter(CType(VB6File.GetField("m_file", Flags).GetValue(Channel), IO.FileStream), Ansi))
        End If
        FileSystem.Print(FileNumber, Output)
    End Sub
End Module
