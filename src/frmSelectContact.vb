' Lets the user pick one row of tblContactBook and copies its fields into the contact text boxes
' of frmNewSheet or frmUpdateSheet, whichever is visible. On load the whole table is bound to the
' grid, its columns are relabelled and bolded, and the search selector is set to its first entry.
' Choosing another entry enables the search box, and each change of its text queries again with a
' LIKE filter on one column and rebinds the grid. The select button, a double-click and Enter all
' go through one confirm-and-copy path, and every close re-enables frmNewSheet's contact group
' box.
Imports System.Data.OleDb

Public Class frmSelectContact
    Private Sub frmSelectContact_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        show_contact_book_data()
        dgv_header_style()
        ' Moving from no selection to index 0 raises SelectedIndexChanged, which disables the
        ' search box, so no filtered query runs until another field is chosen.
        cb_sc_search_by.SelectedIndex = 0
    End Sub

    Private Sub show_contact_book_data()

        Dim SelectCmd As String = "SELECT * FROM tblContactBook"

        ' Fill opens CON itself when it is closed and leaves it as it found it, so no Open call is
        ' needed before it.
        Dim da As OleDbDataAdapter = New OleDbDataAdapter(SelectCmd, CON)
        Dim dt As DataTable = New DataTable("tblContactBook")

        da.Fill(dt)
        dgv_sc_details.DataSource = dt
        dgv_sc_details.RowHeadersVisible = False

        ' Columns are addressed by position, so the table's column order must match these
        ' captions: index 0 is hidden, and the select handler reads Cells(1) to Cells(9) by the
        ' same positions, e.g. Cells(7) is the value shown under "City".
        dgv_sc_details.Columns(0).Visible = False
        dgv_sc_details.Columns(1).HeaderText = "Company Name"
        dgv_sc_details.Columns(2).HeaderText = "First Name"
        dgv_sc_details.Columns(3).HeaderText = "Last Name"
        dgv_sc_details.Columns(4).HeaderText = "Phone No."
        dgv_sc_details.Columns(5).HeaderText = "Mobile No."
        dgv_sc_details.Columns(6).HeaderText = "Email"
        dgv_sc_details.Columns(7).HeaderText = "City"
        dgv_sc_details.Columns(8).HeaderText = "Pincode"
        dgv_sc_details.Columns(9).HeaderText = "Address"

        dgv_sc_details.AutoResizeColumns()

        Dim sql2 As String = "SELECT * FROM tblContactBook"

        Dim command As OleDbCommand = New OleDbCommand(sql2, CON)

        ' CON is shared, so it is opened only when closed and closed again once the reader has
        ' run.
        If CON.State = ConnectionState.Closed Then
            CON.Open()
        End If

        Dim reader = command.ExecuteReader()
        reader.Read()
        CON.Close()

    End Sub

    Private Sub dgv_header_style()
        ' Column 0 is skipped because it is hidden.
        dgv_sc_details.Columns(1).HeaderCell.Style.Font = New Font("Arial", 9, FontStyle.Bold)
        dgv_sc_details.Columns(2).HeaderCell.Style.Font = New Font("Arial", 9, FontStyle.Bold)
        dgv_sc_details.Columns(3).HeaderCell.Style.Font = New Font("Arial", 9, FontStyle.Bold)
        dgv_sc_details.Columns(4).HeaderCell.Style.Font = New Font("Arial", 9, FontStyle.Bold)
        dgv_sc_details.Columns(5).HeaderCell.Style.Font = New Font("Arial", 9, FontStyle.Bold)
        dgv_sc_details.Columns(6).HeaderCell.Style.Font = New Font("Arial", 9, FontStyle.Bold)
        dgv_sc_details.Columns(7).HeaderCell.Style.Font = New Font("Arial", 9, FontStyle.Bold)
        dgv_sc_details.Columns(8).HeaderCell.Style.Font = New Font("Arial", 9, FontStyle.Bold)
        dgv_sc_details.Columns(9).HeaderCell.Style.Font = New Font("Arial", 9, FontStyle.Bold)
    End Sub

    Private Sub btn_sc_select_Click(sender As Object, e As EventArgs) Handles btn_sc_select.Click
        ' AndAlso short-circuits, so with no selected row the question is never asked and control
        ' goes straight to the cancellation message.
        If dgv_sc_details.SelectedRows.Count > 0 AndAlso MessageBox.Show("Are you sure you want Add this Record?", Application.ProductName & " - Confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
            ' The visible form decides the target. frmNewSheet is checked first, so it wins if
            ' both are visible. If neither is visible, nothing is copied, but the dialog still
            ' closes.
            If frmNewSheet.Visible = True Then
                ' A DBNull cell's ToString gives an empty string, so empty database fields clear
                ' the matching text box.
                frmNewSheet.txtCDComp.Text = dgv_sc_details.SelectedRows(0).Cells(1).Value.ToString
                frmNewSheet.txtCDFName.Text = dgv_sc_details.SelectedRows(0).Cells(2).Value.ToString
                frmNewSheet.txtCDLName.Text = dgv_sc_details.SelectedRows(0).Cells(3).Value.ToString
                frmNewSheet.txtCDPhone.Text = dgv_sc_details.SelectedRows(0).Cells(4).Value.ToString
                frmNewSheet.txtCDMobile.Text = dgv_sc_details.SelectedRows(0).Cells(5).Value.ToString
                frmNewSheet.txtCDEmail.Text = dgv_sc_details.SelectedRows(0).Cells(6).Value.ToString
                frmNewSheet.txtCDCity.Text = dgv_sc_details.SelectedRows(0).Cells(7).Value.ToString
                frmNewSheet.txtCDPincode.Text = dgv_sc_details.SelectedRows(0).Cells(8).Value.ToString
                frmNewSheet.txtCDAddress.Text = dgv_sc_details.SelectedRows(0).Cells(9).Value.ToString

            ElseIf frmUpdateSheet.Visible = True Then
                frmUpdateSheet.txtUComp.Text = dgv_sc_details.SelectedRows(0).Cells(1).Value.ToString
                frmUpdateSheet.txtUFName.Text = dgv_sc_details.SelectedRows(0).Cells(2).Value.ToString
                frmUpdateSheet.txtULName.Text = dgv_sc_details.SelectedRows(0).Cells(3).Value.ToString
                frmUpdateSheet.txtUPhone.Text = dgv_sc_details.SelectedRows(0).Cells(4).Value.ToString
                frmUpdateSheet.txtUMobile.Text = dgv_sc_details.SelectedRows(0).Cells(5).Value.ToString
                frmUpdateSheet.txtUEmail.Text = dgv_sc_details.SelectedRows(0).Cells(6).Value.ToString
                frmUpdateSheet.txtUCity.Text = dgv_sc_details.SelectedRows(0).Cells(7).Value.ToString
                frmUpdateSheet.txtUPincode.Text = dgv_sc_details.SelectedRows(0).Cells(8).Value.ToString
                frmUpdateSheet.txtUAddress.Text = dgv_sc_details.SelectedRows(0).Cells(9).Value.ToString
            End If

            ' Closing runs frmSelectContact_FormClosing below.
            Me.Close()
        Else
            ' Answering No, or a search that lists no row, keeps the dialog open on the same selection.
            MessageBox.Show("Operation Cancelled", Application.ProductName & " - Confirm", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub dgv_sc_details_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv_sc_details.CellDoubleClick
        ' Reusing the button click keeps a double-click under the same selected-row check and
        ' confirmation.
        btn_sc_select.PerformClick()
    End Sub

    Private Sub dgv_sc_details_KeyDown(sender As Object, e As KeyEventArgs) Handles dgv_sc_details.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Suppressing the key stops the grid's own Enter handling from moving to the next row,
            ' so the row confirmed is the one that was selected.
            e.SuppressKeyPress = True
            btn_sc_select.PerformClick()
        End If
    End Sub

    Private Sub txt_sc_search_TextChanged(sender As Object, e As EventArgs) Handles txt_sc_search.TextChanged

        ' Indices 1, 2 and 3 filter on CompanyName, FirstName and City, and index 0 queries
        ' nothing. For example, typing "pun" with index 3 binds "%pun%", which lists every row
        ' whose City contains "pun".
        If cb_sc_search_by.SelectedIndex = 1 Then

            Dim cmd As New OleDbCommand("SELECT * FROM tblContactBook WHERE CompanyName LIKE ?", CON)
            ' OleDb binds the ? placeholders by position, so the name "@search" plays no part in
            ' matching.
            cmd.Parameters.AddWithValue("@search", "%" & txt_sc_search.Text & "%")
            Dim da As New OleDbDataAdapter(cmd)

            Dim ds As New DataSet
            da.Fill(ds, "tblContactBook")
            CON.Close()

            ' Rebinding to the filtered view replaces the rows loaded at startup. Clearing the
            ' search later does not reload the full table; it runs this query with "%%".
            dgv_sc_details.DataSource = ds.Tables("tblContactBook").DefaultView

        ElseIf cb_sc_search_by.SelectedIndex = 2 Then

            Dim cmd As New OleDbCommand("SELECT * FROM tblContactBook WHERE FirstName LIKE ?", CON)
            cmd.Parameters.AddWithValue("@search", "%" & txt_sc_search.Text & "%")
            Dim da As New OleDbDataAdapter(cmd)

            Dim ds As New DataSet
            da.Fill(ds, "tblContactBook")
            CON.Close()

            dgv_sc_details.DataSource = ds.Tables("tblContactBook").DefaultView

        ElseIf cb_sc_search_by.SelectedIndex = 3 Then

            Dim cmd As New OleDbCommand("SELECT * FROM tblContactBook WHERE City LIKE ?", CON)
            cmd.Parameters.AddWithValue("@search", "%" & txt_sc_search.Text & "%")
            Dim da As New OleDbDataAdapter(cmd)

            Dim ds As New DataSet
            da.Fill(ds, "tblContactBook")
            CON.Close()

            dgv_sc_details.DataSource = ds.Tables("tblContactBook").DefaultView
        End If
        ' A new binding makes new columns, so the hidden first column and the captions and bold
        ' headers from load are set again.
        dgv_sc_details.Columns(0).Visible = False
        dgv_sc_details.Columns(1).HeaderText = "Company Name"
        dgv_sc_details.Columns(2).HeaderText = "First Name"
        dgv_sc_details.Columns(3).HeaderText = "Last Name"
        dgv_sc_details.Columns(4).HeaderText = "Phone No."
        dgv_sc_details.Columns(5).HeaderText = "Mobile No."
        dgv_sc_details.Columns(6).HeaderText = "Email"
        dgv_sc_details.Columns(7).HeaderText = "City"
        dgv_sc_details.Columns(8).HeaderText = "Pincode"
        dgv_sc_details.Columns(9).HeaderText = "Address"
        dgv_header_style()

    End Sub

    Private Sub cb_sc_search_by_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb_sc_search_by.SelectedIndexChanged
        ' Index 0 only disables the box and leaves whatever rows the last filter listed. The other
        ' indices clear the text, which raises TextChanged, so the grid at once shows every row
        ' with a non-null value in the newly chosen column.
        If cb_sc_search_by.SelectedIndex = 0 Then
            txt_sc_search.Enabled = False
        ElseIf cb_sc_search_by.SelectedIndex = 1 Then
            txt_sc_search.Enabled = True
            txt_sc_search.Text = ""
            txt_sc_search.Focus()
        ElseIf cb_sc_search_by.SelectedIndex = 2 Then
            txt_sc_search.Enabled = True
            txt_sc_search.Text = ""
            txt_sc_search.Focus()
        ElseIf cb_sc_search_by.SelectedIndex = 3 Then
            txt_sc_search.Enabled = True
            txt_sc_search.Text = ""
            txt_sc_search.Focus()
        End If
    End Sub

    Private Sub btn_sc_cancel_Click(sender As Object, e As EventArgs) Handles btn_sc_cancel.Click
        ' Cancelling copies nothing, but it still goes through frmSelectContact_FormClosing.
        Me.Close()
    End Sub

    Private Sub frmSelectContact_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' This runs on every close, including after copying into frmUpdateSheet, and always
        ' re-enables frmNewSheet's group box and focuses its company field.
        frmNewSheet.gbContactDetails.Enabled = True
        frmNewSheet.txtCDComp.Focus()
    End Sub
End Class
