' Stand-in for SFUpdate.exe, the updater that Check for Update starts; its update server can't
' be had here. It makes no network request: it writes the five arguments it received on one
' line to its standard output and to SFUpdate.log beside itself, and exits.
Module SFUpdate
    Sub Main(args As String())
        Dim line As String = String.Join(" ", args)
        Console.WriteLine(line)
        ' Started as Folder\SFUpdate.exe, Mono takes the backslash into the file's name.
        Dim folder = IO.Path.GetDirectoryName(Reflection.Assembly.GetEntryAssembly().Location.Replace("\"c, IO.Path.DirectorySeparatorChar))
        IO.File.AppendAllText(IO.Path.Combine(folder, "SFUpdate.log"), line & Environment.NewLine)
    End Sub
End Module
