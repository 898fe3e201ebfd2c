' Dialog that saves the typed state as a new row in tblStateView through CON, confirms the save,
' calls StateView and closes itself.
Imports System.Data.OleDb
Public Class frmAddState

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click


        Dim query As String
        query = "Insert into tblStateView(state)Values(@State)"
        Dim cmd As New OleDbCommand(query, CON)
        cmd.Parameters.Add(New OleDbParameter("@State", txtAddState.Text))
        If CON.State = ConnectionState.Closed Then
            CON.Open()
        End If
        cmd.ExecuteNonQuery()
        ' CON is closed after each save, so it is never left open while the dialog stays up.
        CON.Close()
        MessageBox.Show("Record has been successfully save", "Save successful", MessageBoxButtons.OK, MessageBoxIcon.Information)
        StateView()

        Me.Close()
    End Sub
End Class
