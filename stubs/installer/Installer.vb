' Stand-in for the installer that the update server serves: a tiny program that says it ran and in which folder,
' on its console and in the file installer-ran.txt in its current folder.
Module Installer
    Sub Main()
        Dim said As String = "Installer ran in " & IO.Directory.GetCurrentDirectory()
        Console.WriteLine(said)
        IO.File.WriteAllText("installer-ran.txt", said)
    End Sub
End Module
