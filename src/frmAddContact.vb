' Copies a contact's details from the form's text boxes into one new tblContactBook row over the
' shared OleDb connection. The save handler confirms and closes the form only after the insert
' returns, while cancel closes without writing.
Imports System.Data.OleDb


Public Class frmAddContact

    Private Sub btn_cb_save_Click(sender As Object, e As EventArgs) Handles btn_cb_save.Click
        'INSERT DETAILS
        InsertContactDetails()
        MessageBox.Show("Record has been successfully Save!", Application.ProductName & " - Success", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Close()

    End Sub

    'save details
    Private Sub InsertContactDetails()
        Dim query As String = "INSERT INTO tblContactBook (CompanyName, FirstName, LastName, PhoneNumber, MobileNumber, EmailAddress, City, Pincode, LocalAddress) VALUES(@CName, @FName, @LName, @PNo, @LNo, @Email, @City, @Pin, @Address)"

        Dim cmd As New OleDbCommand(query, mobCONection.CON)
        ' OleDb binds these values by position rather than by name, so the order of the Add calls
        ' must follow the placeholder order in the query.
        cmd.Parameters.AddWithValue("@CName", txt_cb_cname.Text)
        cmd.Parameters.AddWithValue("@FName", txt_cb_fname.Text)
        cmd.Parameters.AddWithValue("@LName", txt_cb_lname.Text)
        cmd.Parameters.AddWithValue("@PNo", txt_cb_pno.Text)
        cmd.Parameters.AddWithValue("@MNo", txt_cb_mno.Text)
        cmd.Parameters.AddWithValue("@Email", txt_cb_email.Text)
        cmd.Parameters.AddWithValue("@City", txt_cb_city.Text)
        cmd.Parameters.AddWithValue("@Pin", txt_cb_pin.Text)
        cmd.Parameters.AddWithValue("@Address", txt_cb_address.Text)

        ' The connection is shared, so it is opened only when closed and closed again after the
        ' insert.
        If mobCONection.CON.State = ConnectionState.Closed Then
            mobCONection.CON.Open()
        End If

        cmd.ExecuteNonQuery()
        mobCONection.CON.Close()
    End Sub
    Private Sub btn_cb_cancel_Click(sender As Object, e As EventArgs) Handles btn_cb_cancel.Click
        Close()
    End Sub
End Class
