Imports System.Data.OleDb

Public Class frmAddBrand
    Private Sub btnBrandSave_Click(sender As Object, e As EventArgs) Handles btnBrandSave.Click
        Dim query As String = "Insert into tblBrandName(brandName)Values(@BrandName)"
        Dim cmd As New OleDbCommand(query, CON)
        ' OleDb binds parameters by position rather than by name, so this single parameter fills
        ' the one placeholder whatever its name.
        cmd.Parameters.Add(New OleDbParameter("@BrandName", txtAddBrand.Text))
        ' CON is a shared connection, opened only if closed.
        If CON.State = ConnectionState.Closed Then CON.Open()
        ' An empty text box still inserts a row.
        cmd.ExecuteNonQuery()
        CON.Close()
        MessageBox.Show("Record has been successfully save", "Save successful", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' BrandName runs after the connection closes and before the form closes.
        Call BrandName()
        Me.Close()
    End Sub

    Private Sub btnBrandCancel_Click(sender As Object, e As EventArgs) Handles btnBrandCancel.Click
        Me.Close()
    End Sub
End Class
