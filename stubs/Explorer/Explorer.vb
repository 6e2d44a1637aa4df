' Stand-in for Windows Explorer, which the program starts with Shell("explorer /e,<folder>") after saving a file,
' and for the help viewer, which Mono's Help.ShowHelp starts with the help file (MONO_HELP_VIEWER, set by start.sh):
' it prints what it was asked to open.
Module Explorer
    Sub Main(ByVal args() As String)
        Console.WriteLine("explorer: " & String.Join(" ", args))
    End Sub
End Module
