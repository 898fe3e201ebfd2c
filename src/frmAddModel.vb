' Dialog that saves the typed model number as a new row in tblModelNo through CON, then confirms
' the save, calls ModelNo and closes itself.
Imports System.Data.OleDb
Public Class frmAddModel

    Private Sub btnNmCancel_Click(sender As Object, e As EventArgs) Handles btnNmCancel.Click
        Me.Close()
    End Sub

    Private Sub btnNmSave_Click(sender As Object, e As EventArgs) Handles btnNmSave.Click

        Dim query As String
        query = "Insert into tblModelNo(modelNo)Values(@ModelNo)"
        Dim cmd As New OleDbCommand(query, CON)
        cmd.Parameters.Add(New OleDbParameter("@ModelNo", txtAddModelNo.Text))
        If CON.State = ConnectionState.Closed Then
            CON.Open()
        End If
        ' If this insert throws, none of the lines below it run: the close, the message, the
        ' ModelNo call and the form closing.
        cmd.ExecuteNonQuery()
        CON.Close()
        MessageBox.Show("Record has been successfully save", "Save successful", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ModelNo()
        Me.Close()
    End Sub
End Class
