''' <summary>
''' Keeps one shared OLE DB connection to an Access database and uses it to load data into the
''' forms' default instances: the main grid from tblMainView, and the combo boxes of the new-sheet
''' and update-sheet forms from the lookup tables. The connection is opened on first use by
''' whichever combo loader runs first and is left open afterwards. Each loader closes its reader
''' before returning, so the loaders can run one after another on the same connection. Two more
''' routines switch the update sheet's input controls off and back on together.
''' </summary>
Module mobCONection
    ''' <summary>
    ''' The path is built from the executable's folder, so the file must sit in a Database subfolder
    ''' beside the program, using the ACE 12.0 OLE DB provider.
    ''' </summary>
    Public connStr As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Application.StartupPath & "\Database\DBMain.accdb;Jet OLEDB:Database Password=<DATABASE_PASSWORD>;"
    ''' <summary>
    ''' Every routine in the module shares this single connection object; it is created when the
    ''' module is first touched, not opened.
    ''' </summary>
    Public CON As New OleDb.OleDbConnection(connStr)

    Public Sub Refresh_DGV()
        Dim Sql As String = "SELECT * FROM tblMainView"
        Dim Adapter As New OleDb.OleDbDataAdapter(Sql, CON)
        Dim Dt As New DataTable("tblMainView")
        ' Fill opens CON itself if it is closed and returns it to its earlier state, so this
        ' routine needs no explicit Open.
        Adapter.Fill(Dt)
        frmMain.DGV1.DataSource = Dt
        ' Columns(1) is zero-based, so the grid is ordered by its second column, newest or largest
        ' value first; the view must return at least two columns or this throws.
        frmMain.DGV1.Sort(frmMain.DGV1.Columns(1), System.ComponentModel.ListSortDirection.Descending)
        ' The label shows the grid's row count, so a grid holding 25 rows reads "Total: 25
        ' Records".
        frmMain.tslRecCount.Text = "Total: " & frmMain.DGV1.RowCount & " Records"
    End Sub

    Public Sub StateView()
        ' The connection is opened only when closed and is still open when the routine returns; the
        ' reader is closed, so the next command on it can run.
        If CON.State = ConnectionState.Closed Then CON.Open()
        Dim Sql As String = "SELECT * FROM tblStateView"
        Dim Command As New OleDb.OleDbCommand(Sql, CON)
        Dim Dr As OleDb.OleDbDataReader = Command.ExecuteReader
        ' When the table is empty the list is not cleared, so any items already in it stay.
        If Dr.HasRows Then
            ' The list is emptied first, so calling this again lists each state once.
            frmNewSheet.cbReState.Items.Clear()
            Do While Dr.Read
                ' Each item is the raw field value from the state column; if that column is
                ' missing, the indexer throws.
                frmNewSheet.cbReState.Items.Add(Dr("state"))
            Loop
        End If
        Dr.Close()
    End Sub

    ''' <summary>
    ''' Unlike StateView, this routine never clears the list, so each extra call appends another
    ''' copy of every state.
    ''' </summary>
    Public Sub UStateView()
        If CON.State = ConnectionState.Closed Then CON.Open()
        Dim Sql As String = "SELECT * FROM tblStateView"
        Dim Command As New OleDb.OleDbCommand(Sql, CON)
        Dim Dr As OleDb.OleDbDataReader = Command.ExecuteReader
        If Dr.HasRows Then
            Do While Dr.Read
                frmUpdateSheet.cbUReState.Items.Add(Dr("state"))
            Loop
        End If
        Dr.Close()
    End Sub

    ''' <summary>
    ''' This uses the same clear-then-fill pattern as StateView, applied to the new sheet's
    ''' equipment-type list.
    ''' </summary>
    Public Sub EquiType()
        If CON.State = ConnectionState.Closed Then CON.Open()
        Dim Sql As String = "SELECT * FROM tblEquiType"
        Dim Command As New OleDb.OleDbCommand(Sql, CON)
        Dim Dr As OleDb.OleDbDataReader = Command.ExecuteReader
        If Dr.HasRows Then
            frmNewSheet.cbEqType.Items.Clear()
            Do While Dr.Read
                frmNewSheet.cbEqType.Items.Add(Dr("equiType"))
            Loop
        End If
        Dr.Close()
    End Sub

    ''' <summary>
    ''' The update sheet's equipment-type list is appended to, not cleared, so it should be filled
    ''' once per form load.
    ''' </summary>
    Public Sub UEquiType()
        If CON.State = ConnectionState.Closed Then CON.Open()
        Dim Sql As String = "SELECT * FROM tblEquiType"
        Dim Command As New OleDb.OleDbCommand(Sql, CON)
        Dim Dr As OleDb.OleDbDataReader = Command.ExecuteReader
        If Dr.HasRows Then
            Do While Dr.Read
                frmUpdateSheet.cbUEquType.Items.Add(Dr("equiType"))
            Loop
        End If
        Dr.Close()
    End Sub

    ''' <summary>
    ''' This fills the new sheet's repair-type list. The list is cleared only when the table has
    ''' rows.
    ''' </summary>
    Public Sub RepairType()
        If CON.State = ConnectionState.Closed Then CON.Open()
        Dim Sql As String = "SELECT * FROM tblRepairType"
        Dim Command As New OleDb.OleDbCommand(Sql, CON)
        Dim Dr As OleDb.OleDbDataReader = Command.ExecuteReader
        If Dr.HasRows Then
            frmNewSheet.cbReType.Items.Clear()
            Do While Dr.Read
                frmNewSheet.cbReType.Items.Add(Dr("repairType"))
            Loop
        End If
        Dr.Close()
    End Sub

    ''' <summary>
    ''' Repair types are appended to the update sheet's list without clearing it first.
    ''' </summary>
    Public Sub URepairType()
        If CON.State = ConnectionState.Closed Then CON.Open()
        Dim Sql As String = "SELECT * FROM tblRepairType"
        Dim Command As New OleDb.OleDbCommand(Sql, CON)
        Dim Dr As OleDb.OleDbDataReader = Command.ExecuteReader
        If Dr.HasRows Then
            Do While Dr.Read
                frmUpdateSheet.cbUReType.Items.Add(Dr("repairType"))
            Loop
        End If
        Dr.Close()
    End Sub

    ''' <summary>
    ''' This fills the new sheet's brand list, replacing earlier items when the table has rows.
    ''' </summary>
    Public Sub BrandName()
        If CON.State = ConnectionState.Closed Then CON.Open()
        Dim Sql As String = "SELECT * FROM tblBrandName"
        Dim Command As New OleDb.OleDbCommand(Sql, CON)
        Dim Dr As OleDb.OleDbDataReader = Command.ExecuteReader
        If Dr.HasRows Then
            frmNewSheet.cbBrand.Items.Clear()
            Do While Dr.Read
                frmNewSheet.cbBrand.Items.Add(Dr("brandName"))
            Loop
        End If
        Dr.Close()
    End Sub

    ''' <summary>
    ''' Brands are appended to the update sheet's list; repeated calls duplicate entries.
    ''' </summary>
    Public Sub UBrandName()
        If CON.State = ConnectionState.Closed Then CON.Open()
        Dim Sql As String = "SELECT * FROM tblBrandName"
        Dim Command As New OleDb.OleDbCommand(Sql, CON)
        Dim Dr As OleDb.OleDbDataReader = Command.ExecuteReader
        If Dr.HasRows Then
            Do While Dr.Read
                frmUpdateSheet.cbUBrand.Items.Add(Dr("brandName"))
            Loop
        End If
        Dr.Close()
    End Sub

    ''' <summary>
    ''' This fills the new sheet's model list from the model-number column, replacing earlier items
    ''' when rows exist.
    ''' </summary>
    Public Sub ModelNo()
        If CON.State = ConnectionState.Closed Then CON.Open()
        Dim Sql As String = "SELECT * FROM tblModelNo"
        Dim Command As New OleDb.OleDbCommand(Sql, CON)
        Dim Dr As OleDb.OleDbDataReader = Command.ExecuteReader
        If Dr.HasRows Then
            frmNewSheet.cbModel.Items.Clear()
            Do While Dr.Read
                frmNewSheet.cbModel.Items.Add(Dr("modelNo"))
            Loop
        End If
        Dr.Close()
    End Sub

    ''' <summary>
    ''' Model numbers are appended to the update sheet's list without clearing it first.
    ''' </summary>
    Public Sub UModelNo()
        If CON.State = ConnectionState.Closed Then CON.Open()
        Dim Sql As String = "SELECT * FROM tblModelNo"
        Dim Command As New OleDb.OleDbCommand(Sql, CON)
        Dim Dr As OleDb.OleDbDataReader = Command.ExecuteReader
        If Dr.HasRows Then
            Do While Dr.Read
                frmUpdateSheet.cbUModel.Items.Add(Dr("modelNo"))
            Loop
        End If
        Dr.Close()
    End Sub

    ''' <summary>
    ''' This locks every editable field of the update sheet at once. EnableAll touches the same set
    ''' of controls, so a field added to one routine must also be added to the other to keep them
    ''' paired.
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
    ''' This reverses DisableAll control for control, making the whole update sheet editable again.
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
