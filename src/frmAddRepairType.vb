' Dialog that saves the typed repair type into tblRepairType through CON, shows a confirmation,
' calls RepairType and then closes.
Imports System.Data.OleDb
Public Class frmAddRepairType

    Private Sub btnReCancel_Click(sender As Object, e As EventArgs) Handles btnReCancel.Click
        Me.Close()
    End Sub

    Private Sub btnReSave_Click(sender As Object, e As EventArgs) Handles btnReSave.Click
        Dim query As String
        ' The single placeholder here matches the one parameter added below, so the query and the
        ' parameter list must change together.
        query = "Insert into tblRepairType(repairType)Values(@RepairType)"
        Dim cmd As New OleDbCommand(query, CON)
        ' OleDb binds the repair type by position, not by name.
        cmd.Parameters.Add(New OleDbParameter("@RepairType", txtAddRepairType.Text))
        If CON.State = ConnectionState.Closed Then
            CON.Open()
        End If
        cmd.ExecuteNonQuery()
        CON.Close()
        MessageBox.Show("Record has been successfully save", "Save successful", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Called only after the insert has run and CON has been closed.
        RepairType()

        Me.Close()
    End Sub
End Class
