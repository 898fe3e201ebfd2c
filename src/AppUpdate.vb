Module AppUpdate

    Dim apppath As String = Application.StartupPath
    Dim webversionurl As String = "https://updates.example/ServiceUpdate/Version.txt"
    Dim appversion As String = My.Application.Info.Version.ToString
    Dim appname As String = My.Application.Info.AssemblyName

    Sub checkforupdate()

        ' Left unquoted: Process.Start takes the file name whole, spaces included, and Mono
        ' can't find a file name wrapped in quotes.
        Dim p As String = Application.StartupPath & "\SFUpdate.exe"

        ' The updater reads five space-separated arguments in this order; only the app path is
        ' quoted.
        Dim args As String = "https://updates.example/ServiceUpdate/" & _
            " " & Chr(34) & apppath & Chr(34) & " " & appname & " " & appversion & " " & webversionurl
        System.Diagnostics.Process.Start(p, args)

    End Sub

End Module
