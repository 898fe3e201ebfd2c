Public Class frmBackupRestore
    ''' <summary>
    ''' The database file that the connection strings name, in the Database folder beside the
    ''' executable.
    ''' </summary>
    Dim DBFile As String = IO.Path.Combine(Application.StartupPath, "Database", "DBMain.accdb")

    Private Sub btnBackup_Click(sender As Object, e As EventArgs) Handles btnBackup.Click
        If sfdBackup.ShowDialog() = DialogResult.OK Then
            IO.File.Copy(DBFile, sfdBackup.FileName, True)
            MessageBox.Show("Backup has been successfully saved!", Application.ProductName & " - Backup", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub btnRestore_Click(sender As Object, e As EventArgs) Handles btnRestore.Click
        If ofdRestore.ShowDialog() = DialogResult.OK Then
            ' The shared connection is closed before its file is replaced.
            CON.Close()
            IO.File.Copy(ofdRestore.FileName, DBFile, True)
            Refresh_DGV()
            MessageBox.Show("Database has been successfully restored!", Application.ProductName & " - Restore", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
