Imports ServiceCenter

Public Class BackupTests
    <Fact>
    Public Sub RestoreBringsBackADeletedSheet()
        Dim backup = IO.Path.Combine(IO.Path.GetTempPath(), "sc-backup-test.accdb")
        IO.File.Delete(backup)
        Using app As New App("INSERT INTO tblMainView (sheetNo, entryDate) VALUES ('S1', '01/12/2026')")
            app.Do(Sub() app.Main.BackupAndRestoreToolStripMenuItem.PerformClick())
            ' The path fills the save dialog, and OK answers the success box that follows it.
            app.Do(Sub() App.Forms.frmBackupRestore.btnBackup.PerformClick(), backup, DialogResult.OK)
            Assert.True(IO.File.Exists(backup))
            ' Deleting through the test's own connection leaves only Restore to bring S1 back; the
            ' grid and count checks show Restore also reloaded the main window.
            App.Execute("DELETE FROM tblMainView")
            app.Do(Sub() App.Forms.frmBackupRestore.btnRestore.PerformClick(), backup, DialogResult.OK)
            Assert.Equal({"S1"}, App.Query("SELECT sheetNo FROM tblMainView"))
            app.Do(Sub()
                       Assert.Equal(1, app.Main.DGV1.RowCount)
                       Assert.Equal("Total: 1 Records", app.Main.tslRecCount.Text)
                   End Sub)
            ' Captions begin with the product name, so each is compared from its first hyphen on.
            Assert.Equal({"- Backup", "- Restore"}, app.Captions.Select(Function(c) c.Substring(c.IndexOf("-"c))))
        End Using
    End Sub
End Class
