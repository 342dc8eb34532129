' Stand-in for one member of Visual Basic's runtime, FileOpen: under Mono, Encoding.Default is UTF-8
' and writes a byte order mark at the start of WebradioS.cfg, which Mono's LineInput hands back as part
' of the first line, and as one empty line when the playlist was emptied. This passes on to Visual
' Basic's own FileOpen and, for input, moves past that mark.
Module FileOpenStandIn

    Sub FileOpen(ByVal FileNumber As Integer, ByVal FileName As String, ByVal Mode As OpenMode, ByVal Access As OpenAccess)
        Dim Start() As Byte = If(Mode = OpenMode.Input, IO.File.ReadAllBytes(FileName), New Byte() {})
        Microsoft.VisualBasic.FileSystem.FileOpen(FileNumber, FileName, Mode, Access)
        If Start.Length >= 3 AndAlso Start(0) = &HEF AndAlso Start(1) = &HBB AndAlso Start(2) = &HBF Then Seek(FileNumber, 4)
    End Sub

End Module
