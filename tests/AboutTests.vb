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
        Dim until = Date.Now.AddSeconds(30)
        Do Until IO.File.Exists(log) OrElse Date.Now > until
            Threading.Thread.Sleep(100)
        Loop
        Dim line = IO.File.ReadAllText(log)
        Assert.Contains(Application.StartupPath, line)
        ' My.Application.Info describes the entry assembly: here, the test program.
        Dim entry = Reflection.Assembly.GetEntryAssembly().GetName()
        Assert.Contains(" " & entry.Name & " " & entry.Version.ToString() & " ", line)
    End Sub
End Class
