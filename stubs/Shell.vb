' Stand-in for one member of Microsoft.VisualBasic, compiled into the program only when not building on Windows:
' Mono's Shell can't start a program named without a folder, so this resolves the name against the current folder,
' as Windows does, and hands on to Microsoft.VisualBasic.Interaction.Shell with the full path.
Friend Module ShellStandIn
    Friend Function Shell(PathName As String, Style As AppWinStyle) As Integer
        Return Interaction.Shell(IO.Path.GetFullPath(PathName), Style)
    End Function
End Module
