' Loads lookup lists from an Access database into combo boxes on the new-sheet and update-sheet
' forms, fills the main grid from a view, and switches the update form's input controls on or off.
' Each loader comes in a pair: one fills a frmNewSheet combo and the other runs the same query
' into the matching frmUpdateSheet combo, so a change to one query or column name must be made in
' both. All database work goes through the shared CON below. Every routine writes straight to the
' forms' default instances, so nothing is returned to the caller.
Imports System.Data.OleDb
Module mobConnection
    ''' <summary>
    ''' The database file is located relative to Application.StartupPath, in a Database subfolder.
    ''' The .accdb file must therefore sit beside the executable, and the ACE OLEDB 12.0 provider
    ''' must be installed for CON to open.
    ''' </summary>
    Public connStr As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Application.StartupPath & "\Database\DBMain.accdb;Jet OLEDB:Database Password=<DB_PASSWORD>;"
    ''' <summary>
    ''' One connection is shared by every routine in this module; each loader opens it only when it
    ''' is closed and leaves it open afterwards, with its reader closed.
    ''' </summary>
    Public CON As New OleDbConnection(connStr)
    ''' <summary>
    ''' Rebuilds the main grid from tblMainView. The data adapter's Fill opens CON itself if it is
    ''' closed and returns it to that state afterwards. Each call binds a new DataTable, so earlier
    ''' rows and any previous sort are discarded.
    ''' </summary>
    Public Sub Refresh_DGV()
        Dim sno As New OleDbDataAdapter("SELECT * FROM tblMainView", CON)
        Dim table As New DataTable("tblMainView")
        sno.Fill(table)
        frmMain.DGV1.DataSource = table
        ' The sort is applied after binding so that it works on the new table. It orders rows by
        ' the second grid column (index 1) with the highest values first, so the grid must have at
        ' least two columns.
        frmMain.DGV1.Sort(frmMain.DGV1.Columns(1), System.ComponentModel.ListSortDirection.Descending)
        ' The count is read after binding and sorting, so it matches the rows the grid currently
        ' holds.
        frmMain.tslRecCount.Text = "Total: " & CStr(frmMain.DGV1.RowCount) & " Records"
    End Sub
    ''' <summary>
    ''' Lookup loaders all follow this pattern: open CON only if it is closed, read one column of a
    ''' table with a data reader, append each value to a combo box, then close the reader.
    ''' </summary>
    Public Sub StateView()
        If CON.State = ConnectionState.Closed Then CON.Open()
        Dim CMD = New OleDbCommand("SELECT * FROM tblStateView", CON)
        Dim DR As Data.OleDb.OleDbDataReader = CMD.ExecuteReader
        ' If the table is empty, the loop is skipped and the combo box is left as it was.
        If DR.HasRows Then
            Do While DR.Read
                ' Items.Add appends without clearing first, so calling a loader twice on the same
                ' form shows every value twice.
                frmNewSheet.cbReState.Items.Add(DR("state"))
            Loop
        End If
        ' The reader must be closed before the next loader runs on CON, because an OleDb
        ' connection allows only one open data reader at a time. Leaving it open would make the
        ' next ExecuteReader call fail.
        DR.Close()

    End Sub
    ''' <summary>
    ''' Update-form twin of StateView: it runs the same query but fills cbUReState.
    ''' </summary>
    Public Sub UStateView()
        If CON.State = ConnectionState.Closed Then CON.Open()
        Dim CMD = New OleDbCommand("SELECT * FROM tblStateView", CON)
        Dim DR As Data.OleDb.OleDbDataReader = CMD.ExecuteReader
        If DR.HasRows Then
            Do While DR.Read
                frmUpdateSheet.cbUReState.Items.Add(DR("state"))
            Loop
        End If
        DR.Close()

    End Sub
    Public Sub EquiType()
        If CON.State = ConnectionState.Closed Then CON.Open()
        Dim CMD = New OleDbCommand("SELECT * FROM tblEquiType", CON)
        Dim DR As Data.OleDb.OleDbDataReader = CMD.ExecuteReader
        If DR.HasRows Then
            Do While DR.Read
                frmNewSheet.cbEqType.Items.Add(DR("equiType"))
            Loop
        End If
        DR.Close()

    End Sub
    Public Sub UEquiType()
        If CON.State = ConnectionState.Closed Then CON.Open()
        Dim CMD = New OleDbCommand("SELECT * FROM tblEquiType", CON)
        Dim DR As Data.OleDb.OleDbDataReader = CMD.ExecuteReader
        If DR.HasRows Then
            Do While DR.Read
                frmUpdateSheet.cbUEquType.Items.Add(DR("equiType"))
            Loop
        End If
        DR.Close()

    End Sub
    Public Sub RepairType()
        If CON.State = ConnectionState.Closed Then CON.Open()
        Dim CMD = New OleDbCommand("SELECT * FROM tblRepairType", CON)
        Dim DR As Data.OleDb.OleDbDataReader = CMD.ExecuteReader
        If DR.HasRows Then
            Do While DR.Read
                frmNewSheet.cbReType.Items.Add(DR("repairType"))
            Loop
        End If
        DR.Close()

    End Sub
    Public Sub URepairType()
        If CON.State = ConnectionState.Closed Then CON.Open()
        Dim CMD = New OleDbCommand("SELECT * FROM tblRepairType", CON)
        Dim DR As Data.OleDb.OleDbDataReader = CMD.ExecuteReader
        If DR.HasRows Then
            Do While DR.Read
                frmUpdateSheet.cbUReType.Items.Add(DR("repairType"))
            Loop
        End If
        DR.Close()

    End Sub
    Public Sub BrandName()
        If CON.State = ConnectionState.Closed Then CON.Open()
        Dim CMD = New OleDbCommand("SELECT * FROM tblBrandName", CON)
        Dim DR As Data.OleDb.OleDbDataReader = CMD.ExecuteReader
        If DR.HasRows Then
            Do While DR.Read
                frmNewSheet.cbBrand.Items.Add(DR("brandName"))
            Loop
        End If
        DR.Close()

    End Sub
    Public Sub UBrandName()
        If CON.State = ConnectionState.Closed Then CON.Open()
        Dim CMD = New OleDbCommand("SELECT * FROM tblBrandName", CON)
        Dim DR As Data.OleDb.OleDbDataReader = CMD.ExecuteReader
        If DR.HasRows Then
            Do While DR.Read
                frmUpdateSheet.cbUBrand.Items.Add(DR("brandName"))
            Loop
        End If
        DR.Close()

    End Sub
    Public Sub ModelNo()
        If CON.State = ConnectionState.Closed Then CON.Open()
        Dim CMD = New OleDbCommand("SELECT * FROM tblModelNo", CON)
        Dim DR As Data.OleDb.OleDbDataReader = CMD.ExecuteReader
        If DR.HasRows Then
            Do While DR.Read
                frmNewSheet.cbModel.Items.Add(DR("modelNo"))
            Loop
        End If
        DR.Close()

    End Sub
    Public Sub UModelNo()
        If CON.State = ConnectionState.Closed Then CON.Open()
        Dim CMD = New OleDbCommand("SELECT * FROM tblModelNo", CON)
        Dim DR As Data.OleDb.OleDbDataReader = CMD.ExecuteReader
        If DR.HasRows Then
            Do While DR.Read
                frmUpdateSheet.cbUModel.Items.Add(DR("modelNo"))
            Loop
        End If
        DR.Close()
    End Sub
    ''' <summary>
    ''' Locks the update form's fields so a loaded record can only be viewed. It covers the same
    ''' controls that EnableAll unlocks, so any new field has to be added to both routines to keep
    ''' them in step.
    ''' </summary>
    Public Sub DisableAll()
        frmUpdateSheet.dtpUInDate.Enabled = False
        frmUpdateSheet.txtUComp.Enabled = False
        frmUpdateSheet.txtUFName.Enabled = False
        frmUpdateSheet.txtULName.Enabled = False
        frmUpdateSheet.txtUPhone.Enabled = False
        frmUpdateSheet.txtUMobile.Enabled = False
        frmUpdateSheet.txtUEmail.Enabled = False
        frmUpdateSheet.txtUCity.Enabled = False
        frmUpdateSheet.txtUPincode.Enabled = False
        frmUpdateSheet.txtUAddress.Enabled = False
        frmUpdateSheet.cbUReType.Enabled = False
        frmUpdateSheet.cbUReState.Enabled = False
        frmUpdateSheet.cbUEquType.Enabled = False
        frmUpdateSheet.cbUBrand.Enabled = False
        frmUpdateSheet.cbUModel.Enabled = False
        frmUpdateSheet.txtUSerImei.Enabled = False
        frmUpdateSheet.txtUEst.Enabled = False
        frmUpdateSheet.txtUNonComp.Enabled = False
        frmUpdateSheet.txtUAccDel.Enabled = False
        frmUpdateSheet.txtUDeRep.Enabled = False
        frmUpdateSheet.txtUGenState.Enabled = False
        frmUpdateSheet.txtUAddress.Enabled = False
    End Sub
    ''' <summary>
    ''' Unlocks the same update-form fields for editing that DisableAll locks.
    ''' </summary>
    Public Sub EnableAll()
        frmUpdateSheet.dtpUInDate.Enabled = True
        frmUpdateSheet.txtUComp.Enabled = True
        frmUpdateSheet.txtUFName.Enabled = True
        frmUpdateSheet.txtULName.Enabled = True
        frmUpdateSheet.txtUPhone.Enabled = True
        frmUpdateSheet.txtUMobile.Enabled = True
        frmUpdateSheet.txtUEmail.Enabled = True
        frmUpdateSheet.txtUCity.Enabled = True
        frmUpdateSheet.txtUAddress.Enabled = True
        frmUpdateSheet.txtUPincode.Enabled = True
        frmUpdateSheet.cbUReType.Enabled = True
        frmUpdateSheet.cbUReState.Enabled = True
        frmUpdateSheet.cbUEquType.Enabled = True
        frmUpdateSheet.cbUBrand.Enabled = True
        frmUpdateSheet.cbUModel.Enabled = True
        frmUpdateSheet.txtUSerImei.Enabled = True
        frmUpdateSheet.txtUEst.Enabled = True
        frmUpdateSheet.txtUNonComp.Enabled = True
        frmUpdateSheet.txtUAccDel.Enabled = True
        frmUpdateSheet.txtUDeRep.Enabled = True
        frmUpdateSheet.txtUGenState.Enabled = True
    End Sub
End Module
