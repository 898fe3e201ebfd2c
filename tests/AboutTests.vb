Imports ServiceCenter

Public Class AboutTests
    <Fact>
    Public Sub CheckForUpdateStartsTheUpdaterWithTheProgramsValues()
        Dim log = IO.Path.Combine(Application.StartupPath, "SFUpdate.log")
        IO.File.Delete(log)
        Using app As New App()
            app.Do(Sub()
                       app.Main.AboutUsToolStripMenuItem.PerformClick()
                       App.Forms.frmAbout.buttonCheckForUpdate.PerformClick()
                   End Sub)
        End Using
        ' The updater makes the file before it writes the line, so the wait is for the whole line.
        Dim until = Date.Now.AddSeconds(30)
        Dim line = ""
        Do Until line.EndsWith(Environment.NewLine) OrElse Date.Now > until
            Threading.Thread.Sleep(100)
            If IO.File.Exists(log) Then line = IO.File.ReadAllText(log)
        Loop
        Assert.Contains(Application.StartupPath, line)
        ' My.Application.Info describes the entry assembly: here, the test program.
        Dim entry = Reflection.Assembly.GetEntryAssembly().GetName()
        Assert.Contains(" " & entry.Name & " " & entry.Version.ToString() & " ", line)
    End Sub
End Class
