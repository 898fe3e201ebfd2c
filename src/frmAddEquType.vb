' Dialog that saves the typed equipment type as a new row in tblEquiType through the shared
' connection CON, confirms the save, calls EquiType and closes.
Imports System.Data.OleDb
Public Class frmAddEquType

    Private Sub btnEqCancel_Click(sender As Object, e As EventArgs) Handles btnEqCancel.Click
        Me.Close()
    End Sub

    Private Sub btnEqSave_Click(sender As Object, e As EventArgs) Handles btnEqSave.Click
        Dim query As String
        query = "Insert into tblEquiType(equiType)Values(@EquiType)"
        Dim cmd As New OleDbCommand(query, CON)
        cmd.Parameters.Add(New OleDbParameter("@EquiType", txtAddEquType.Text))
        ' CON is opened only when it is closed, because calling Open on an already open connection
        ' throws.
        If CON.State = ConnectionState.Closed Then
            CON.Open()
        End If
        cmd.ExecuteNonQuery()
        CON.Close()
        MessageBox.Show("Record has been successfully save", "Save successful", MessageBoxButtons.OK, MessageBoxIcon.Information)
        EquiType()
        Me.Close()
    End Sub
End Class
