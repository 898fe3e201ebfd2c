' Shows the repair sheets from tblMainView in the grid DGV1 and lets the user narrow them, either
' by repair state from tsCBState or by a substring search on one column picked in tsCBSearchType,
' rebinding the grid to a fresh query result each time. Double-click or Enter copies the chosen
' row's 24 cells, by position, into frmUpdateSheet; Insert and the menu items open other forms,
' and Delete removes a sheet after a confirmation. All queries share the connection CON: readers
' need it opened by hand, while data adapters open and close it inside Fill. The window's bounds
' go to My.Settings when the app closes and come back at the next load.
Imports System.Data.OleDb

Public Class frmMain

    '----------(Load Data In Datagrid)----------'
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The order matters here. The grid must be bound before DGV_Header_Style, because its
        ' columns 0 to 22 exist only once DataSource is set. StateView must fill tsCBState before
        ' SelectedIndex 10 is set, since that index needs at least eleven items or it throws.
        ' Setting SelectedIndex doesn't raise DropDownClosed, so the grid keeps the full list
        ' loaded here.
        Call LoadDataGrid()
        Call StateView()
        Call DGV_Header_Style()
        Me.tsCBState.SelectedIndex = 10
        ' Choosing position 0 raises SelectedIndexChanged, which disables the search box until a
        ' real search type is picked.
        Me.tsCBSearchType.SelectedIndex = 0
        RestoreWindowPosition()
        ' Starts the status-bar clock updated in Timer1_Tick.
        Me.Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' The columns are addressed by position, so tblMainView must return at least 24 columns in
    ''' this order. The row-copy code in DGV1_CellDoubleClick and DGV1_KeyDown reads the same
    ''' positions. Fill opens CON itself and closes it again because it found it closed.
    ''' </summary>
    Private Sub LoadDataGrid()
        Dim query = "SELECT * FROM tblMainView"
        Dim dad As New OleDb.OleDbDataAdapter(query, CON)
        Dim dt As New DataTable("tblMainView")
        dad.Fill(dt)
        DGV1.DataSource = dt
        ' Column 1 is the entry date, so the newest sheets come first. Sorting goes through the
        ' grid's view of dt and leaves the table's own row order alone.
        DGV1.Sort(DGV1.Columns(1), System.ComponentModel.ListSortDirection.Descending)
        ' Only this method writes the count, so filtering or searching later leaves it showing the
        ' total from load time.
        tslRecCount.Text = "Total: " & DGV1.RowCount & " Records"

        ' Hide row header on sheet
        DGV1.RowHeadersVisible = False

        ' setup column name
        DGV1.Columns(0).HeaderText = "Sheet No."
        DGV1.Columns(1).HeaderText = "Entry Date"
        DGV1.Columns(2).HeaderText = "Company Name"
        DGV1.Columns(3).HeaderText = "First Name"
        DGV1.Columns(4).HeaderText = "Last Name"
        DGV1.Columns(5).HeaderText = "Phone No."
        DGV1.Columns(6).HeaderText = "Mobile No."
        ' The hidden columns stay in the bound table, and the row-copy handlers still read them to
        ' fill frmUpdateSheet.
        DGV1.Columns(7).Visible = False
        DGV1.Columns(8).Visible = False
        DGV1.Columns(9).Visible = False
        DGV1.Columns(10).Visible = False
        DGV1.Columns(11).Visible = False
        DGV1.Columns(12).HeaderText = "State"
        DGV1.Columns(13).HeaderText = "Equipment Type"
        DGV1.Columns(14).HeaderText = "Brand"
        DGV1.Columns(15).HeaderText = "Model"
        DGV1.Columns(16).Visible = False
        DGV1.Columns(17).Visible = False
        DGV1.Columns(18).Visible = False
        DGV1.Columns(19).Visible = False
        DGV1.Columns(20).Visible = False
        DGV1.Columns(21).Visible = False
        DGV1.Columns(22).HeaderText = "Closing Date"
        DGV1.Columns(23).Visible = False
        ' Sizes each column to its content once, after the header texts are set, so the header
        ' widths are included.
        DGV1.AutoResizeColumns()

        'Count total record'
        Dim query1 = "SELECT * FROM tblMainView"
        Dim sqlcomm As OleDbCommand = New OleDbCommand(query1, CON)
        Dim sdr As OleDbDataReader

        ' Unlike an adapter's Fill, ExecuteReader needs CON already open, so it is opened
        ' explicitly here.
        CON.Open()
        sdr = sqlcomm.ExecuteReader
        sdr.Read()
        CON.Close()
    End Sub

    '---------(Load Repair State List)----------'
    Private Sub StateView()
        ' Opened by hand because ExecuteReader needs an open connection. Each row's state value is
        ' appended to tsCBState in the order the view returns. tsCBState_DropDownClosed works by
        ' position, so that row order decides which entry each position means. Items are added
        ' without clearing, so a second call would list each state twice.
        CON.Open()
        Dim query As String = "SELECT * FROM tblStateView"
        Dim cmd As New OleDb.OleDbCommand(query, CON)
        Dim RS As OleDbDataReader
        RS = cmd.ExecuteReader
        If RS.HasRows Then
            While RS.Read
                Me.tsCBState.Items.Add(RS("state"))
            End While
        End If
        ' The reader is closed before the connection it was reading from.
        RS.Close()
        CON.Close()
    End Sub

    '----------DATAGRID HEADER BOLD VIEW----------'
    Private Sub DGV_Header_Style()
        ' Only the columns left visible by LoadDataGrid get bold headers; each line makes its own
        ' Font object.
        DGV1.Columns(0).HeaderCell.Style.Font = New Font("Arial", 9, FontStyle.Bold)
        DGV1.Columns(1).HeaderCell.Style.Font = New Font("Arial", 9, FontStyle.Bold)
        DGV1.Columns(2).HeaderCell.Style.Font = New Font("Arial", 9, FontStyle.Bold)
        DGV1.Columns(3).HeaderCell.Style.Font = New Font("Arial", 9, FontStyle.Bold)
        DGV1.Columns(4).HeaderCell.Style.Font = New Font("Arial", 9, FontStyle.Bold)
        DGV1.Columns(5).HeaderCell.Style.Font = New Font("Arial", 9, FontStyle.Bold)
        DGV1.Columns(6).HeaderCell.Style.Font = New Font("Arial", 9, FontStyle.Bold)
        DGV1.Columns(12).HeaderCell.Style.Font = New Font("Arial", 9, FontStyle.Bold)
        DGV1.Columns(13).HeaderCell.Style.Font = New Font("Arial", 9, FontStyle.Bold)
        DGV1.Columns(14).HeaderCell.Style.Font = New Font("Arial", 9, FontStyle.Bold)
        DGV1.Columns(15).HeaderCell.Style.Font = New Font("Arial", 9, FontStyle.Bold)
        DGV1.Columns(22).HeaderCell.Style.Font = New Font("Arial", 9, FontStyle.Bold)
    End Sub

    '-------(Add Repair State Form Open)-------'
    Private Sub AddStateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddStateToolStripMenuItem.Click
        ' Uses the form's default instance, so repeated clicks show the same form while it stays
        ' open.
        frmAddState.Show()
    End Sub

    '----------(Search By Repair State)----------'
    Private Sub tsCBState_DropDownClosed(sender As Object, e As EventArgs) Handles tsCBState.DropDownClosed
        ' Positions 0 to 9 filter with LIKE on the state's whole name, with no wildcards, so picking
        ' "Done" doesn't also list "Not Done". Position 10 lists everything, and any later position
        ' leaves the grid as it is. This runs on every close of the list, even when the choice
        ' didn't change.
        If Me.tsCBState.SelectedIndex = 0 Then
            ' LIKE without % or _ behaves as an exact match on the state name.
            Dim query = "SELECT * FROM tblMainView WHERE state LIKE @State"
            Dim dad As New OleDb.OleDbDataAdapter(query, CON)
            ' OleDb binds parameters by position, not by name; the single parameter here takes the
            ' state's name.
            dad.SelectCommand.Parameters.AddWithValue("@State", Me.tsCBState.Text)
            Dim dt As New DataTable
            ' Fill opens CON, runs the query and closes it again, so the grid gets a disconnected
            ' copy of the rows.
            dad.Fill(dt)
            DGV1.DataSource = dt
            ' Close on a connection Fill already closed does nothing.
            CON.Close()

        ElseIf Me.tsCBState.SelectedIndex = 1 Then
            Dim query = "SELECT * FROM tblMainView WHERE state LIKE @State"
            Dim dad As New OleDb.OleDbDataAdapter(query, CON)
            dad.SelectCommand.Parameters.AddWithValue("@State", Me.tsCBState.Text)
            Dim dt As New DataTable
            dad.Fill(dt)
            DGV1.DataSource = dt
            CON.Close()

        ElseIf Me.tsCBState.SelectedIndex = 2 Then
            Dim query = "SELECT * FROM tblMainView WHERE state LIKE @State"
            Dim dad As New OleDb.OleDbDataAdapter(query, CON)
            dad.SelectCommand.Parameters.AddWithValue("@State", Me.tsCBState.Text)
            Dim dt As New DataTable
            dad.Fill(dt)
            DGV1.DataSource = dt
            CON.Close()

        ElseIf Me.tsCBState.SelectedIndex = 3 Then
            Dim query = "SELECT * FROM tblMainView WHERE state LIKE @State"
            Dim dad As New OleDb.OleDbDataAdapter(query, CON)
            dad.SelectCommand.Parameters.AddWithValue("@State", Me.tsCBState.Text)
            Dim dt As New DataTable
            dad.Fill(dt)
            DGV1.DataSource = dt
            CON.Close()

        ElseIf Me.tsCBState.SelectedIndex = 4 Then
            Dim query = "SELECT * FROM tblMainView WHERE state LIKE @State"
            Dim dad As New OleDb.OleDbDataAdapter(query, CON)
            dad.SelectCommand.Parameters.AddWithValue("@State", Me.tsCBState.Text)
            Dim dt As New DataTable
            dad.Fill(dt)
            DGV1.DataSource = dt
            CON.Close()

        ElseIf Me.tsCBState.SelectedIndex = 5 Then
            Dim query = "SELECT * FROM tblMainView WHERE state LIKE @State"
            Dim dad As New OleDb.OleDbDataAdapter(query, CON)
            dad.SelectCommand.Parameters.AddWithValue("@State", Me.tsCBState.Text)
            Dim dt As New DataTable
            dad.Fill(dt)
            DGV1.DataSource = dt
            CON.Close()

        ElseIf Me.tsCBState.SelectedIndex = 6 Then
            Dim query = "SELECT * FROM tblMainView WHERE state LIKE @State"
            Dim dad As New OleDb.OleDbDataAdapter(query, CON)
            dad.SelectCommand.Parameters.AddWithValue("@State", Me.tsCBState.Text)
            Dim dt As New DataTable
            dad.Fill(dt)
            DGV1.DataSource = dt
            CON.Close()

        ElseIf Me.tsCBState.SelectedIndex = 7 Then
            Dim query = "SELECT * FROM tblMainView WHERE state LIKE @State"
            Dim dad As New OleDb.OleDbDataAdapter(query, CON)
            dad.SelectCommand.Parameters.AddWithValue("@State", Me.tsCBState.Text)
            Dim dt As New DataTable
            dad.Fill(dt)
            DGV1.DataSource = dt
            CON.Close()

        ElseIf Me.tsCBState.SelectedIndex = 8 Then
            Dim query = "SELECT * FROM tblMainView WHERE state LIKE @State"
            Dim dad As New OleDb.OleDbDataAdapter(query, CON)
            dad.SelectCommand.Parameters.AddWithValue("@State", Me.tsCBState.Text)
            Dim dt As New DataTable
            dad.Fill(dt)
            DGV1.DataSource = dt
            CON.Close()

        ElseIf Me.tsCBState.SelectedIndex = 9 Then
            Dim query = "SELECT * FROM tblMainView WHERE state LIKE @State"
            Dim dad As New OleDb.OleDbDataAdapter(query, CON)
            dad.SelectCommand.Parameters.AddWithValue("@State", Me.tsCBState.Text)
            Dim dt As New DataTable
            dad.Fill(dt)
            DGV1.DataSource = dt
            CON.Close()

        ElseIf Me.tsCBState.SelectedIndex = 10 Then
            ' The last position drops the WHERE clause and reloads every row, with no parameter.
            Dim query = "SELECT * FROM tblMainView"
            Dim dad As New OleDb.OleDbDataAdapter(query, CON)
            Dim dt As New DataTable
            dad.Fill(dt)
            DGV1.DataSource = dt
            CON.Close()
        End If
    End Sub

    '-------(Update Sheet Open After Double Click Form)-------'
    Private Sub DGV1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV1.CellDoubleClick
        ' A RowIndex of -1 means the column header was double-clicked, which copies nothing.
        If e.RowIndex <> -1 Then
            ' Show runs frmUpdateSheet's Load before the fields below are set, so whatever that
            ' Load puts in these controls is overwritten by the row's values.
            frmUpdateSheet.Show()
            ' Cells are copied by the positions LoadDataGrid labels. A database null turns into an
            ' empty string through ToString, so blank fields arrive empty rather than failing.
            frmUpdateSheet.txtUSheetNo.Text = DGV1.Rows(e.RowIndex).Cells(0).Value.ToString
            frmUpdateSheet.dtpUInDate.Text = DGV1.Rows(e.RowIndex).Cells(1).Value.ToString
            frmUpdateSheet.txtUComp.Text = DGV1.Rows(e.RowIndex).Cells(2).Value.ToString
            frmUpdateSheet.txtUFName.Text = DGV1.Rows(e.RowIndex).Cells(3).Value.ToString
            frmUpdateSheet.txtULName.Text = DGV1.Rows(e.RowIndex).Cells(4).Value.ToString
            frmUpdateSheet.txtUPhone.Text = DGV1.Rows(e.RowIndex).Cells(5).Value.ToString
            frmUpdateSheet.txtUMobile.Text = DGV1.Rows(e.RowIndex).Cells(6).Value.ToString
            frmUpdateSheet.txtUEmail.Text = DGV1.Rows(e.RowIndex).Cells(7).Value.ToString
            frmUpdateSheet.txtUCity.Text = DGV1.Rows(e.RowIndex).Cells(8).Value.ToString
            frmUpdateSheet.txtUPincode.Text = DGV1.Rows(e.RowIndex).Cells(9).Value.ToString
            frmUpdateSheet.txtUAddress.Text = DGV1.Rows(e.RowIndex).Cells(10).Value.ToString
            frmUpdateSheet.cbUReType.Text = DGV1.Rows(e.RowIndex).Cells(11).Value.ToString
            frmUpdateSheet.cbUReState.Text = DGV1.Rows(e.RowIndex).Cells(12).Value.ToString
            frmUpdateSheet.cbUEquType.Text = DGV1.Rows(e.RowIndex).Cells(13).Value.ToString
            frmUpdateSheet.cbUBrand.Text = DGV1.Rows(e.RowIndex).Cells(14).Value.ToString
            frmUpdateSheet.cbUModel.Text = DGV1.Rows(e.RowIndex).Cells(15).Value.ToString
            frmUpdateSheet.txtUSerImei.Text = DGV1.Rows(e.RowIndex).Cells(16).Value.ToString
            frmUpdateSheet.txtUEst.Text = DGV1.Rows(e.RowIndex).Cells(17).Value.ToString
            frmUpdateSheet.txtUNonComp.Text = DGV1.Rows(e.RowIndex).Cells(18).Value.ToString
            frmUpdateSheet.txtUAccDel.Text = DGV1.Rows(e.RowIndex).Cells(19).Value.ToString
            frmUpdateSheet.txtUDeRep.Text = DGV1.Rows(e.RowIndex).Cells(20).Value.ToString
            frmUpdateSheet.txtUGenState.Text = DGV1.Rows(e.RowIndex).Cells(21).Value.ToString
            frmUpdateSheet.dtpUOutDate.Text = DGV1.Rows(e.RowIndex).Cells(22).Value.ToString
            ' Assigning text to Checked relies on Visual Basic's implicit conversion to Boolean.
            ' The cell must therefore read as True, False or a number, and an empty value from a
            ' null fails the conversion.
            frmUpdateSheet.cbUCClose.Checked = DGV1.Rows(e.RowIndex).Cells(23).Value.ToString
        End If
    End Sub

    ' ---------(Restore Windows Position)---------
    Private Sub RestoreWindowPosition()
        ' The flag stays False until SaveWindowsPosition has run once, so the first launch keeps
        ' the designer's position and size.
        If My.Settings.HasSetDefaults Then
            Me.Location = My.Settings.Location
            Me.WindowState = My.Settings.WindowState
            Me.Size = My.Settings.Size
        End If
    End Sub

    ' ---------(Save Window Position)---------
    Private Sub SaveWindowsPosition()
        ' The state is stored as it is, but when the window is maximized or minimized its Location
        ' and Size describe that state. RestoreBounds keeps the last normal bounds instead. For
        ' example, a window sized 800 by 600 and then maximized still saves 800 by 600.
        My.Settings.WindowState = Me.WindowState
        If Me.WindowState = FormWindowState.Normal Then
            My.Settings.Location = Me.Location
            My.Settings.Size = Me.Size
        Else
            My.Settings.Location = Me.RestoreBounds.Location
            My.Settings.Size = Me.RestoreBounds.Size
        End If
        ' Lets RestoreWindowPosition apply these values at the next launch.
        My.Settings.HasSetDefaults = True
        ' Without Save the changed user settings would be lost when the process ends.
        My.Settings.Save()
    End Sub

    ' ---------(On Window Close)---------
    Private Sub frmMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Application.Exit in AppClose closes this window again; that second closing saves nothing.
        If e.CloseReason <> CloseReason.ApplicationExitCall Then Call AppClose()
    End Sub

    ' ---------(Add Repair Type)---------
    Private Sub AddRepairTypeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddRepairTypeToolStripMenuItem.Click
        frmAddRepairType.Show()
    End Sub

    ' ---------(Add Brand)---------
    Private Sub AddBrandNameToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddBrandNameToolStripMenuItem.Click
        frmAddBrand.Show()
    End Sub

    ' ---------(Add Search Type)---------
    Private Sub AddSearchTypeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddSearchTypeToolStripMenuItem.Click
        frmAddSearchType.Show()
    End Sub

    ' ---------(Add Model)---------
    Private Sub AddModelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddModelToolStripMenuItem.Click
        frmAddModel.Show()
    End Sub

    ' ---------(Add Equipment Type)---------
    Private Sub AddEquTypeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddEquTypeToolStripMenuItem.Click
        frmAddEquType.Show()
    End Sub

    '-------(Enter Key for Update New Sheet Open)-------'
    Private Sub DGV1_KeyDown(sender As Object, e As KeyEventArgs) Handles DGV1.KeyDown
        ' SuppressKeyPress marks the key as handled, so the grid doesn't also act on Enter and
        ' move the selection before the row is read.
        If e.KeyCode = Keys.Enter AndAlso DGV1.SelectedRows.Count > 0 Then
            e.SuppressKeyPress = True
            frmUpdateSheet.Show()
            ' With FullRowSelect and MultiSelect off there is at most one selected row; an empty
            ' grid has none, and then Enter opens nothing.
            frmUpdateSheet.txtUSheetNo.Text = DGV1.SelectedRows(0).Cells(0).Value.ToString
            frmUpdateSheet.dtpUInDate.Text = DGV1.SelectedRows(0).Cells(1).Value.ToString
            frmUpdateSheet.txtUComp.Text = DGV1.SelectedRows(0).Cells(2).Value.ToString
            frmUpdateSheet.txtUFName.Text = DGV1.SelectedRows(0).Cells(3).Value.ToString
            frmUpdateSheet.txtULName.Text = DGV1.SelectedRows(0).Cells(4).Value.ToString
            frmUpdateSheet.txtUPhone.Text = DGV1.SelectedRows(0).Cells(5).Value.ToString
            frmUpdateSheet.txtUMobile.Text = DGV1.SelectedRows(0).Cells(6).Value.ToString
            frmUpdateSheet.txtUEmail.Text = DGV1.SelectedRows(0).Cells(7).Value.ToString
            frmUpdateSheet.txtUCity.Text = DGV1.SelectedRows(0).Cells(8).Value.ToString
            frmUpdateSheet.txtUPincode.Text = DGV1.SelectedRows(0).Cells(9).Value.ToString
            frmUpdateSheet.txtUAddress.Text = DGV1.SelectedRows(0).Cells(10).Value.ToString
            frmUpdateSheet.cbUReType.Text = DGV1.SelectedRows(0).Cells(11).Value.ToString
            frmUpdateSheet.cbUReState.Text = DGV1.SelectedRows(0).Cells(12).Value.ToString
            frmUpdateSheet.cbUEquType.Text = DGV1.SelectedRows(0).Cells(13).Value.ToString
            frmUpdateSheet.cbUBrand.Text = DGV1.SelectedRows(0).Cells(14).Value.ToString
            frmUpdateSheet.cbUModel.Text = DGV1.SelectedRows(0).Cells(15).Value.ToString
            frmUpdateSheet.txtUSerImei.Text = DGV1.SelectedRows(0).Cells(16).Value.ToString
            frmUpdateSheet.txtUEst.Text = DGV1.SelectedRows(0).Cells(17).Value.ToString
            frmUpdateSheet.txtUNonComp.Text = DGV1.SelectedRows(0).Cells(18).Value.ToString
            frmUpdateSheet.txtUAccDel.Text = DGV1.SelectedRows(0).Cells(19).Value.ToString
            frmUpdateSheet.txtUDeRep.Text = DGV1.SelectedRows(0).Cells(20).Value.ToString
            frmUpdateSheet.txtUGenState.Text = DGV1.SelectedRows(0).Cells(21).Value.ToString
            frmUpdateSheet.dtpUOutDate.Text = DGV1.SelectedRows(0).Cells(22).Value.ToString
            frmUpdateSheet.cbUCClose.Checked = DGV1.SelectedRows(0).Cells(23).Value.ToString
        End If

        ' Insert opens a blank sheet no matter what is selected, and the key is kept from the
        ' grid.
        If e.KeyCode = Keys.Insert Then
            e.SuppressKeyPress = True
            frmNewSheet.Show()
        End If

        ' The grid doesn't delete rows itself because AllowUserToDeleteRows is off. This removes
        ' the selected sheet from the database after a Yes, keyed on the sheet number in column 0.
        If e.KeyCode = Keys.Delete AndAlso DGV1.SelectedRows.Count > 0 Then
            e.SuppressKeyPress = True
            If (MessageBox.Show("Are you sure you want Delete this Record?", Application.ProductName & " - Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes) Then

                ' Open on an already open connection throws, so it is opened only when closed.
                If CON.State = ConnectionState.Closed Then
                    CON.Open()
                End If
                Dim DELETE_CMD As New OleDbCommand
                With DELETE_CMD
                    ' OleDb binds the single parameter by position to the sheet number.
                    .CommandText = "DELETE FROM tblMainView WHERE sheetNo=@SheetNo"
                    .Parameters.AddWithValue("@SheetNo", DGV1.SelectedRows(0).Cells(0).Value.ToString)
                    .Connection = CON
                    .ExecuteNonQuery()
                End With
                MessageBox.Show("Record Deleted Successfully!", Application.ProductName & " - Delete", MessageBoxButtons.OK, MessageBoxIcon.Information)
                CON.Close()
                Refresh_DGV()
            End If
            ' This runs after either answer, Yes or No.
            Call Refresh_DGV()
        End If
    End Sub

    ' ---------(Show Contact Details)---------
    Private Sub ShowContactToolStripMenuItem_Click(sender As Object, e As EventArgs)
        frmSelectContact.Show()
    End Sub

    ' ---------(Add New Contact)---------
    Private Sub AddNewContactToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddNewContactToolStripMenuItem.Click
        frmAddContact.Show()
    End Sub

    ' ---------(Seach Type)---------
    Private Sub tsCBSearchType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tsCBSearchType.SelectedIndexChanged
        ' Position 0 means no search. It disables the box and leaves both its text and the grid's
        ' current rows as they are.
        If Me.tsCBSearchType.SelectedIndex = 0 Then
            tsTXTFind.Enabled = False

        ElseIf Me.tsCBSearchType.SelectedIndex = 1 Then
            tsTXTFind.Enabled = True
            ' Clearing raises TextChanged only when the box held text. The search then runs with
            ' the pattern %%, which lists every row whose chosen column isn't null.
            tsTXTFind.Text = ""
            tsTXTFind.Focus()

        ElseIf Me.tsCBSearchType.SelectedIndex = 2 Then
            tsTXTFind.Enabled = True
            tsTXTFind.Text = ""
            tsTXTFind.Focus()

        ElseIf Me.tsCBSearchType.SelectedIndex = 3 Then
            tsTXTFind.Enabled = True
            tsTXTFind.Text = ""
            tsTXTFind.Focus()

        ElseIf Me.tsCBSearchType.SelectedIndex = 4 Then
            tsTXTFind.Enabled = True
            tsTXTFind.Text = ""
            tsTXTFind.Focus()

        ElseIf Me.tsCBSearchType.SelectedIndex = 5 Then
            tsTXTFind.Enabled = True
            tsTXTFind.Text = ""
            tsTXTFind.Focus()
        End If
    End Sub

    '----------(Search On Text Changed)----------'
    Private Sub tsTXTFind_TextChanged(sender As Object, e As EventArgs) Handles tsTXTFind.TextChanged
        ' Runs a new query on every keystroke, using the search type chosen at that moment. When
        ' position 0 is selected, no branch matches and the grid is untouched.
        If tsCBSearchType.SelectedIndex = 1 Then
            'Search with sheet No.'
            Dim cmd As New OleDbCommand("SELECT * FROM tblMainView WHERE sheetNo LIKE @Find", CON)
            ' Wrapping the text in % matches it anywhere in the column: typing 12 finds sheet
            ' numbers 12, 112 and 1203. A % or _ the user types isn't escaped, so it also acts as
            ' a wildcard.
            cmd.Parameters.AddWithValue("@Find", "%" & tsTXTFind.Text & "%")
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(cmd)
            Dim ds As New DataSet
            da.Fill(ds, "tblMainView")
            ' Fill has already closed CON, so this Close has no effect.
            CON.Close()
            ' The grid is bound to the table's DefaultView, which is the same view the grid would
            ' use for the table itself.
            DGV1.DataSource = ds.Tables("tblMainView").DefaultView

        ElseIf tsCBSearchType.SelectedIndex = 2 Then
            'Search with First Name'
            Dim cmd As New OleDbCommand("SELECT * FROM tblMainView WHERE firstName LIKE @Find", CON)
            cmd.Parameters.AddWithValue("@Find", "%" & tsTXTFind.Text & "%")
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(cmd)
            Dim ds As New DataSet
            da.Fill(ds, "tblMainView")
            CON.Close()
            DGV1.DataSource = ds.Tables("tblMainView").DefaultView

        ElseIf tsCBSearchType.SelectedIndex = 3 Then
            'Search with Brand Name'
            Dim cmd As New OleDbCommand("SELECT * FROM tblMainView WHERE brandName LIKE @Find", CON)
            cmd.Parameters.AddWithValue("@Find", "%" & tsTXTFind.Text & "%")
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(cmd)
            Dim ds As New DataSet
            da.Fill(ds, "tblMainView")
            CON.Close()
            DGV1.DataSource = ds.Tables("tblMainView").DefaultView

        ElseIf tsCBSearchType.SelectedIndex = 4 Then
            'Search with Equipment Type'
            Dim cmd As New OleDbCommand("SELECT * FROM tblMainView WHERE equiType LIKE @Find", CON)
            cmd.Parameters.AddWithValue("@Find", "%" & tsTXTFind.Text & "%")
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(cmd)
            Dim ds As New DataSet
            da.Fill(ds, "tblMainView")
            CON.Close()
            DGV1.DataSource = ds.Tables("tblMainView").DefaultView

        ElseIf tsCBSearchType.SelectedIndex = 5 Then
            'Search with Model No.'
            Dim cmd As New OleDbCommand("SELECT * FROM tblMainView WHERE modelNo LIKE @Find", CON)
            cmd.Parameters.AddWithValue("@Find", "%" & tsTXTFind.Text & "%")
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(cmd)
            Dim ds As New DataSet
            da.Fill(ds, "tblMainView")
            CON.Close()
            DGV1.DataSource = ds.Tables("tblMainView").DefaultView
        End If
    End Sub

    '-------(Time & Data in Status Bar)-------'
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Shows a 12-hour time with seconds and AM/PM, then day, abbreviated month name and
        ' four-digit year. The month name follows the current culture.
        tslTimeDate.Text = Now.ToString("hh:mm:ss tt - dd-MMM-yyyy")
    End Sub

    '-------(New Sheet Open)-------'
    Private Sub NewSheetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewSheetToolStripMenuItem.Click
        frmNewSheet.Show()
    End Sub

    '-------(Close Program)-------'
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        ' The menu exit goes through the same path as closing the window, so the position is saved
        ' either way.
        Call AppClose()
    End Sub

    '-------(Backup and Restore Open)-------'
    Private Sub BackupAndRestoreToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BackupAndRestoreToolStripMenuItem.Click
        frmBackupRestore.Show()
    End Sub

    ' ---------(Show Contact Detail)---------
    Private Sub ShowContactDetailsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowContactDetailsToolStripMenuItem.Click
        frmShowContact.Show()
    End Sub

    '-------(About US Open)-------'
    Private Sub AboutUsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutUsToolStripMenuItem.Click
        frmAbout.Show()
    End Sub

    '-------(Check for Update)-------'
    Private Sub CheckForUpdateToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    ' ---------(App Closing)---------
    Private Sub AppClose()
        ' Saving comes first, while Me still has its real bounds.
        Call SaveWindowsPosition()
        CON.Close()
        ' Application.Exit closes every open form, including those opened from the menus. The
        ' FormClosing event it raises here has CloseReason ApplicationExitCall, so
        ' frmMain_FormClosing doesn't call AppClose a second time.
        Application.Exit()
    End Sub

End Class
