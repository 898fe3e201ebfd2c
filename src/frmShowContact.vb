' Loads every row of tblContactBook into the dgv_vc_details grid when the form opens, then
' relabels, sorts and restyles its columns. The load handler fills the grid first and styles the
' headers second. Both methods rely on the table's columns coming in a fixed order, with at least
' ten of them. The shared connection mobCONection.CON is left closed once loading finishes.
Imports System.Data.OleDb
Imports System.ComponentModel

Public Class frmShowContact

    Private Sub frmShowContact_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Call show_contact_book_data()
        ' This must run after show_contact_book_data, because columns 1 to 9 only exist once the
        ' grid is bound to the table.
        Call dgv_header_style()
    End Sub

    '************************************************************************************************
    '*** Show Contact Book data in the dgv_vc_details DataGridView
    '************************************************************************************************
    Private Sub show_contact_book_data()
        '*** Get the data from tblContactBook
        Dim sql As String = "SELECT * FROM tblContactBook"
        ' Fill opens the connection itself if it is closed and returns it to its prior state
        ' afterwards, so no explicit Open is needed here.
        Dim da As OleDbDataAdapter = New OleDbDataAdapter(sql, mobCONection.CON)
        Dim dt As New DataTable("tblContactBook")

        da.Fill(dt)

        dgv_vc_details.DataSource = dt
        dgv_vc_details.RowHeadersVisible = False                            ' Remove the first blank column with the arrow
        ' Because column 0 is hidden, the visible columns start at index 1; every header below
        ' assumes the table's column order.
        dgv_vc_details.Columns(0).Visible = False                           ' Hide the first column

        '*** Change the headers for the columns in the datagridview
        dgv_vc_details.Columns(1).HeaderText = "Company Name"
        ' Sorting on column 2 in ascending order lists the rows alphabetically by the column
        ' labelled First Name.
        dgv_vc_details.Columns(2).HeaderText = "First Name"
        '*** Sort data on the First Name Field
        dgv_vc_details.Sort(dgv_vc_details.Columns(2), ListSortDirection.Ascending)

        dgv_vc_details.Columns(3).HeaderText = "Last Name"
        dgv_vc_details.Columns(4).HeaderText = "Phone No."
        dgv_vc_details.Columns(5).HeaderText = "Mobile No."
        dgv_vc_details.Columns(6).HeaderText = "Email"
        dgv_vc_details.Columns(7).HeaderText = "City"
        dgv_vc_details.Columns(8).HeaderText = "Pincode"
        dgv_vc_details.Columns(9).HeaderText = "Address"

        ' Resizing comes after the header text is set, so the widths fit the new labels as well as
        ' the data.
        dgv_vc_details.AutoResizeColumns()

        '*** Close connection to tblContactBook
        Dim sql2 As String = "SELECT * FROM tblContactBook"
        Dim command As New OleDbCommand(sql2, mobCONection.CON)

        ' ExecuteReader needs an open connection, so it is opened only when it is currently
        ' closed.
        If mobCONection.CON.State = ConnectionState.Closed Then
            mobCONection.CON.Open()

        End If

        Dim reader As OleDbDataReader = command.ExecuteReader
        reader.Read()                       ' Read value
        ' Closing here leaves the shared connection closed, the same state Fill leaves it in when
        ' it started closed.
        mobCONection.CON.Close()            ' Close Connection

    End Sub

    '************************************************************************************************
    '*** Change the font styles of the dgv column headers
    '************************************************************************************************
    Private Sub dgv_header_style()

        ' Each header gets its own Arial 9 bold font, and column 0 is skipped because it is
        ' hidden.
        dgv_vc_details.Columns(1).HeaderCell.Style.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
        dgv_vc_details.Columns(2).HeaderCell.Style.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
        dgv_vc_details.Columns(3).HeaderCell.Style.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
        dgv_vc_details.Columns(4).HeaderCell.Style.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
        dgv_vc_details.Columns(5).HeaderCell.Style.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
        dgv_vc_details.Columns(6).HeaderCell.Style.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
        dgv_vc_details.Columns(7).HeaderCell.Style.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
        dgv_vc_details.Columns(8).HeaderCell.Style.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
        dgv_vc_details.Columns(9).HeaderCell.Style.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)

    End Sub
End Class
