' Stand-in for the Windows file browser, explorer.exe, which About > See User's Manual starts with
' the folder help_files. It shows the folder it is given by printing its path and its files' names.
Module explorer

    Sub Main(argumentos As String())
        Dim carpeta = Path.GetFullPath(If(argumentos.Length > 0, argumentos(0), "."))
        Console.WriteLine(carpeta)
        For Each fichero In Directory.GetFiles(carpeta)
            Console.WriteLine("    " & Path.GetFileName(fichero))
        Next
    End Sub

End Module
