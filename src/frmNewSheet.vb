' Records a new repair sheet in an Access database. On load the form sets the entry date to now
' and builds a sheet number from the current time. Save inserts one row into tblMainView. While
' the contact group box is still enabled, it also adds the contact to tblContactBook unless that
' company name and first name pair is already there. A one-second timer, started by edits to the
' company or first name box, checks the same pair and shows the result in lblMessage. Every query
' shares the form-level connection CON, which is opened and closed around each command.
Imports System.Data.OleDb

Public Class frmNewSheet
    Private Sub btnCDClose_Click(sender As Object, e As EventArgs) Handles btnCDClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Built once per form instance. It points the ACE provider at DBMain.accdb in the Database
    ''' folder under the application's startup folder.
    ''' </summary>
    Dim CONStr As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Application.StartupPath & "\Database\DBMain.accdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
    ''' <summary>
    ''' The one connection used by every query on this form. Each method opens it if it is closed
    ''' and closes it when done.
    ''' </summary>
    Dim CON As New OleDbConnection(CONStr)
    Dim DateTimeNow As String

    Private Sub frmNewSheet_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'load all 

        StateView()
        EquiType()
        RepairType()
        BrandName()
        ModelNo()
        ' InsertMainDetails saves dtpInDate.Text, the date as shown in the picker, rather than its
        ' DateTime value.
        dtpInDate.Value = Now()

        'Load Sheet No.
        DateTimeNow = DateTime.Now.ToString("ddMMyyyyHHmmss")
        ' The sheet number is the prefix plus 14 digits in the form ddMMyyyyHHmmss (24-hour clock),
        ' so two sheets opened in the same second get the same number.
        txtSheetNo.Text = "DRANETRA-" & DateTimeNow

    End Sub

    ''' <summary>
    ''' The main sheet is inserted first. The contact book insert runs only while gbContactDetails
    ''' is enabled, so it is skipped once a contact has been picked through llSelectContact. Fields
    ''' are saved exactly as typed, including empty text.
    ''' </summary>
    Private Sub btnCDSave_Click(sender As Object, e As EventArgs) Handles btnCDSave.Click

        Call InsertMainDetails()
        If gbContactDetails.Enabled = True Then Call InsertContactDetails()
        Refresh_DGV()



        MessageBox.Show("Sheet number: " & txtSheetNo.Text & vbNewLine & "Record has been successfully Save!", Application.ProductName & " - Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Close runs only after the user dismisses the message box.
            Close()

    End Sub

    Private Sub InsertMainDetails()
        ' OleDb binds parameters by position, not by name, so the order of the AddWithValue calls
        ' decides which column gets which value. For example, the 14th placeholder is named
        ' @BrandName, but the 14th parameter added is cbEqType.Text, which therefore goes into the
        ' 14th column, equiType.
        Dim StInsert As String = "INSERT INTO tblMainView (sheetNo, entryDate, compName, firstName, lastName, phoneNo, mobileNo, email, city, pincode, address, repType, state, equiType, brandName, modelNo, serialIMEI, estiment, nonCompliance, accessoriesDelivered, defectReport, generalStatement) VALUES(@SheetNo, @EntryDate, @CompName, @FirstName, @LastName, @PhoneNo, @MobileNo, @Email, @City, @Pincode, @Address, @RepType, @State, @BrandName, @EquiType, @ModelNo, @SerialImei, @Estiment, @NonComp, @AccDeliv, @DeReport, @GenState)"
        Dim Cmd As New OleDbCommand(StInsert, CON)
        Cmd.Parameters.AddWithValue("@SheetNo", txtSheetNo.Text)
        Cmd.Parameters.AddWithValue("@EntryDate", dtpInDate.Text)
        Cmd.Parameters.AddWithValue("@CompName", txtCDComp.Text)
        Cmd.Parameters.AddWithValue("@FirstName", txtCDFName.Text)
        Cmd.Parameters.AddWithValue("@LastName", txtCDLName.Text)
        Cmd.Parameters.AddWithValue("@PhoneNo", txtCDPhone.Text)
        Cmd.Parameters.AddWithValue("@MobileNo", txtCDMobile.Text)
        Cmd.Parameters.AddWithValue("@Email", txtCDEmail.Text)
        Cmd.Parameters.AddWithValue("@City", txtCDCity.Text)
        Cmd.Parameters.AddWithValue("@Pincode", txtCDPincode.Text)
        Cmd.Parameters.AddWithValue("@Address", txtCDAddress.Text)
        Cmd.Parameters.AddWithValue("@RepType", cbReType.Text)
        Cmd.Parameters.AddWithValue("@State", cbReState.Text)
        Cmd.Parameters.AddWithValue("@EquiType", cbEqType.Text)
        Cmd.Parameters.AddWithValue("@BrandName", cbBrand.Text)
        Cmd.Parameters.AddWithValue("@ModelNo", cbModel.Text)
        Cmd.Parameters.AddWithValue("@SerialImei", txtSerialImei.Text)
        Cmd.Parameters.AddWithValue("@Estiment", txtEst.Text)
        Cmd.Parameters.AddWithValue("@NonComp", txtNonComp.Text)
        Cmd.Parameters.AddWithValue("@AccDeliv", txtAccDeli.Text)
        Cmd.Parameters.AddWithValue("@DeReport", txtDeReport.Text)
        Cmd.Parameters.AddWithValue("@GenState", txtGenState.Text)

        ' Checking the state first lets this run whether or not CON is already open.
        If CON.State = ConnectionState.Closed Then CON.Open()
        Cmd.ExecuteNonQuery()
        CON.Close()

    End Sub

    ''' <summary>
    ''' A contact counts as existing when both CompanyName and FirstName match exactly. Only the
    ''' pair is compared, so a known pair with a new phone or address adds no row.
    ''' </summary>
    Private Sub InsertContactDetails()

        Dim StSelect As String
        StSelect = "SELECT CompanyName, FirstName FROM tblContactBook WHERE CompanyName=@CName AND FirstName=@FName"
        CON.Open()
        Dim Cmd As New OleDbCommand(StSelect, CON)
        Cmd.Parameters.AddWithValue("@CName", txtCDComp.Text)
        Cmd.Parameters.AddWithValue("@FName", txtCDFName.Text)
        Using dr As OleDbDataReader = Cmd.ExecuteReader
            ' An empty branch means a match does nothing, and only a missing pair leads to the
            ' insert.
            If dr.HasRows Then
            Else
                Call SaveContactDetails()
            End If
        End Using
        CON.Close()
    End Sub

    Private Sub SaveContactDetails()
        ' The ninth column list matches the order of the parameters added below. Because binding
        ' is positional, the value added as @MNo fills the @LNo slot, which is MobileNumber.
        Dim StInsert As String = "INSERT INTO tblContactBook (CompanyName, FirstName, LastName, PhoneNumber, MobileNumber, EmailAddress, City, Pincode, LocalAddress) VALUES(@CName, @FName, @LName, @PNo, @LNo, @Email, @City, @Pin, @Address)"
        Dim Cmd As New OleDbCommand(StInsert, CON)
        Cmd.Parameters.AddWithValue("@CName", txtCDComp.Text)
        Cmd.Parameters.AddWithValue("@FName", txtCDFName.Text)
        Cmd.Parameters.AddWithValue("@LName", txtCDLName.Text)
        Cmd.Parameters.AddWithValue("@PNo", txtCDPhone.Text)
        Cmd.Parameters.AddWithValue("@MNo", txtCDMobile.Text)
        Cmd.Parameters.AddWithValue("@Email", txtCDEmail.Text)
        Cmd.Parameters.AddWithValue("@City", txtCDCity.Text)
        Cmd.Parameters.AddWithValue("@Pin", txtCDPincode.Text)
        Cmd.Parameters.AddWithValue("@Address", txtCDAddress.Text)
        If CON.State = ConnectionState.Closed Then CON.Open()
        Cmd.ExecuteNonQuery()
        CON.Close()
    End Sub


    ''' <summary>
    ''' Show opens the form without blocking, so this sheet stays open and editable.
    ''' </summary>
    Private Sub llNRS_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llNRS.LinkClicked
        frmAddState.Show()
    End Sub

    Private Sub llNET_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llNET.LinkClicked
        frmAddEquType.Show()
    End Sub

    Private Sub llNRT_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llNRT.LinkClicked
        frmAddRepairType.Show()
    End Sub

    Private Sub llNBRD_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llNBRD.LinkClicked
        frmAddBrand.Show()
    End Sub

    Private Sub llNMo_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llNMo.LinkClicked
        frmAddModel.Show()
    End Sub

    ''' <summary>
    ''' Disabling the group box is what makes Save skip InsertContactDetails for a contact chosen
    ''' from the book.
    ''' </summary>
    Private Sub llSelectContact_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llSelectContact.LinkClicked
        frmSelectContact.Show()
        gbContactDetails.Enabled = False
    End Sub

    Private Sub frmNewSheet_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Enter moves focus forward through tab-stop controls, including nested ones. Wrap is
        ' False, so focus does not move past the last control.
        If e.KeyCode = Keys.Enter Then SelectNextControl(ActiveControl, True, True, True, False)
    End Sub

    ''' <summary>
    ''' Runs every second while Timer1 is enabled and re-queries on each tick. The timer stays on
    ''' after a result, so the message keeps refreshing until a name box is emptied.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim StSelect As String = "SELECT * FROM tblContactBook WHERE CompanyName=@CName AND FirstName=@FName"
        If CON.State = ConnectionState.Closed Then CON.Open()
        Dim Cmd As New OleDbCommand(StSelect, CON)
        Cmd.Parameters.AddWithValue("@CName", txtCDComp.Text)
        Cmd.Parameters.AddWithValue("@FName", txtCDFName.Text)
        Using dr As OleDbDataReader = Cmd.ExecuteReader
            If dr.HasRows Then
                lblMessage.ForeColor = Color.Red
                lblMessage.Text = "Warning - Company Name and First Name Already Exist!"
            Else
                lblMessage.ForeColor = Color.Green
                lblMessage.Text = "Company Name and First Name is Available!"
            End If
        End Using
        CON.Close()

    End Sub

    Private Sub txtCDComp_TextChanged(sender As Object, e As EventArgs) Handles txtCDComp.TextChanged
        ' Emptying the company box stops the checks and clears the message, even if the first name
        ' box still has text.
        If (txtCDComp.Text = "") Then
            Timer1.Enabled = False
            lblMessage.Text = ""
        Else

            ' Any other edit restarts the checks at one-second intervals. If the first name box is
            ' empty, the query then looks for an empty FirstName.
            Timer1.Enabled = True
            Timer1.Interval = 1000
        End If
    End Sub

    Private Sub txtCDFName_TextChanged(sender As Object, e As EventArgs) Handles txtCDFName.TextChanged
        ' Mirrors the company box handler: either box can stop or start the same timer.
        If (txtCDFName.Text = "") Then
            Timer1.Enabled = False
            lblMessage.Text = ""

        Else


            Timer1.Enabled = True
            Timer1.Interval = 1000
        End If
    End Sub
End Class
