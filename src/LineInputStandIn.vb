' Stand-in for one member of Visual Basic's runtime, LineInput: under Mono, Encoding.Default is UTF-8
' and writes a byte order mark at the start of WebradioS.cfg, which Mono's LineInput hands back as part
' of the first line. This passes on to Visual Basic's own LineInput and drops that mark.
Module LineInputStandIn

    Function LineInput(ByVal FileNumber As Integer) As String
        Return Microsoft.VisualBasic.FileSystem.LineInput(FileNumber).TrimStart(ChrW(&HFEFF))
    End Function

End Module
