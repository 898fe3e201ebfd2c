' Inserts the text from txtAddSearch as a new tblSearchType row and closes the dialog; Cancel
' closes without saving.
Imports System.Data.OleDb

Public Class frmAddSearchType

  Private Sub btnSTCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSTCancel.Click
    Me.Close()
  End Sub

  Private Sub btnSTSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSTSave.Click
    Dim sql As String
    sql = "Insert into tblSearchType(searchType)" & _
    "Values(@SearchType)"
    Dim cmd As New OleDbCommand(sql, CON)
    ' OleDb binds parameters by position, so this value fills the only placeholder.
    cmd.Parameters.Add(New OleDbParameter("@SearchType", txtAddSearch.Text))
    ' Opens CON only if it is closed; after the insert, CON is closed whatever its earlier state
    ' was.
    If CON.State = ConnectionState.Closed Then
      CON.Open()
    End If
    cmd.ExecuteNonQuery()
    CON.Close()
    MessageBox.Show("Record has been successfully save", "Save successful", MessageBoxButtons.OK, MessageBoxIcon.Information)
    Me.Close()
  End Sub
End Class
