' Stand-in for notepad.exe and explorer.exe, which the program opens its export files and
' documents with: it notes the name of the program and the file it was given, one line each, in
' abiertos.txt of the working folder. Mono hands the argument on with its backslashes removed.
Module Visor
    Sub Main(ByVal args As String())
        IO.File.AppendAllText("abiertos.txt", IO.Path.GetFileName(Environment.GetCommandLineArgs()(0)) & " " & String.Join(" ", args) & Environment.NewLine)
    End Sub
End Module
