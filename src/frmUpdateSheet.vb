' Updates an existing row in tblMainView, picked by the sheet number text box, from the values on
' this form. On save, when the close box is ticked, CloseCase first writes the closing date with
' its own command. One UPDATE then writes every form field, including the close flag. After that
' mobCONection.Refresh_DGV runs and the form closes. Both commands share the form's one
' connection, which is opened only when closed and closed after each command. Load fills the combo
' lists through mobCONection before any editing.
Imports System.Data.OleDb
Public Class frmUpdateSheet
    ''' <summary>
    ''' The database file is expected in a Database folder under the application's startup folder,
    ''' so moving the executable without it breaks every command.
    ''' </summary>
    Dim CONStr As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" _
                 & Application.StartupPath & "\Database\DBMain.accdb;" _
                  & "Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
    ''' <summary>
    ''' A single connection is created per form instance and reused by both update methods.
    ''' </summary>
    Dim CON As New OleDbConnection(CONStr)

    Private Sub btnUSave_Click(sender As Object, e As EventArgs) Handles btnUSave.Click
        ' CloseCase runs first, so the "Returned" state it selects is written by the main update;
        ' the closing date is written by a second, separate command.
        If cbUCClose.Checked Then
            CloseCase()
        End If
        UpdateMainDetails()
        ' Runs only after both commands succeed, so if either command throws, no refresh happens,
        ' no success message shows and the form stays open.
        mobCONection.Refresh_DGV()
        MessageBox.Show("Details Update Successfully!", Application.ProductName & " - Success", MessageBoxButtons.OK,
                        MessageBoxIcon.Information)
        Me.Close()
    End Sub

    Private Sub btnUClose_Click(sender As Object, e As EventArgs) Handles btnUClose.Click
        Me.Close()
    End Sub

    Private Sub UpdateMainDetails()
        Dim mSQL As String = "UPDATE tblMainView SET entryDate=@EntryDate,compName=@CompName,firstName=@FirstName," &
            "lastName=@LastName,phoneNo=@PhoneNo,mobileNo=@MobileNo,email=@Email,city=@City,pincode=@Pincode," &
            "address=@Address,repType=@RepType,state=@State,equiType=@EquiType,brandName=@BrandName," &
            "modelNo=@ModelNo,serialIMEI=@SerialImei,estiment=@Estiment,nonCompliance=@NonComp," &
            "accessoriesDelivered=@AccDeliv,defectReport=@DeReport,generalStatement=@GenState," &
            "caseClose=@CaseClose WHERE sheetNo=@SheetNo"
        Dim mCmd As New OleDbCommand(mSQL, CON)
        ' OleDb ignores parameter names and binds by position, so these calls must stay in the
        ' same order as the placeholders in the SQL text. Inserting a column in the SQL without
        ' moving its AddWithValue call shifts every later value.
        mCmd.Parameters.AddWithValue("@EntryDate", dtpUInDate.Text)
        mCmd.Parameters.AddWithValue("@CompName", txtUComp.Text)
        mCmd.Parameters.AddWithValue("@FirstName", txtUFName.Text)
        mCmd.Parameters.AddWithValue("@LastName", txtULName.Text)
        mCmd.Parameters.AddWithValue("@PhoneNo", txtUPhone.Text)
        mCmd.Parameters.AddWithValue("@MobileNo", txtUMobile.Text)
        mCmd.Parameters.AddWithValue("@Email", txtUEmail.Text)
        mCmd.Parameters.AddWithValue("@City", txtUCity.Text)
        mCmd.Parameters.AddWithValue("@Pincode", txtUPincode.Text)
        mCmd.Parameters.AddWithValue("@Address", txtUAddress.Text)
        mCmd.Parameters.AddWithValue("@RepType", cbUReType.Text)
        mCmd.Parameters.AddWithValue("@State", cbUReState.Text)
        mCmd.Parameters.AddWithValue("@EquiType", cbUEquType.Text)
        mCmd.Parameters.AddWithValue("@BrandName", cbUBrand.Text)
        mCmd.Parameters.AddWithValue("@ModelNo", cbUModel.Text)
        mCmd.Parameters.AddWithValue("@SerialImei", txtUSerImei.Text)
        mCmd.Parameters.AddWithValue("@Estiment", txtUEst.Text)
        mCmd.Parameters.AddWithValue("@NonComp", txtUNonComp.Text)
        mCmd.Parameters.AddWithValue("@AccDeliv", txtUAccDel.Text)
        mCmd.Parameters.AddWithValue("@DeReport", txtUDeRep.Text)
        mCmd.Parameters.AddWithValue("@GenState", txtUGenState.Text)
        ' Sent as a Boolean, unlike the other fields, which all go as the controls' text.
        mCmd.Parameters.AddWithValue("@CaseClose", cbUCClose.Checked)
        ' Must be added last, because @SheetNo is the last placeholder and sits in the WHERE
        ' clause.
        mCmd.Parameters.AddWithValue("@SheetNo", txtUSheetNo.Text)

        ' A save that failed leaves the shared connection open, so it is opened only when closed.
        If CON.State = ConnectionState.Closed Then CON.Open()
        mCmd.ExecuteNonQuery()
        CON.Close()
    End Sub

    Private Sub frmUpdateSheet_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        mobCONection.UStateView()
        mobCONection.UEquiType()
        mobCONection.URepairType()
        mobCONection.UBrandName()
        mobCONection.UModelNo()
        ' Because the out date defaults to the moment the form loads, a case closed without
        ' touching the picker gets today's date.
        dtpUOutDate.Value = Date.Now
    End Sub

    ''' <summary>
    ''' Show is modeless, so these fields are disabled at once while the contact form is still open,
    ''' and they stay disabled on this form.
    ''' </summary>
    Private Sub llUPSelectContact_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llUPSelectContact.LinkClicked
        My.Forms.frmSelectContact.Show()
        txtUComp.Enabled = False
        txtUFName.Enabled = False
        txtULName.Enabled = False
        txtUPhone.Enabled = False
        txtUMobile.Enabled = False
        txtUEmail.Enabled = False
        txtUCity.Enabled = False
        txtUPincode.Enabled = False
        txtUAddress.Enabled = False
    End Sub

    Private Sub CloseCase()
        If cbUCClose.Checked Then
            dtpUOutDate.Enabled = True
            Dim mSQL As String = "UPDATE tblMainView SET closingDate=@outWardDate WHERE sheetNo=@caseId"
            Dim mCmd As New OleDbCommand(mSQL, CON)
            ' ToShortDateString formats the date with the current culture, so the stored text
            ' depends on the machine's regional settings.
            mCmd.Parameters.AddWithValue("@outWardDate", dtpUOutDate.Value.ToShortDateString)
            mCmd.Parameters.AddWithValue("@caseId", txtUSheetNo.Text)
            If CON.State = ConnectionState.Closed Then
                CON.Open()
            End If
            mCmd.ExecuteNonQuery()
            CON.Close()
            ' This runs before the main update, so the new selection is written by this save. The
            ' list needs at least five items or this throws.
            cbUReState.SelectedIndex = 4
            mobCONection.DisableAll()
        ElseIf Not cbUCClose.Checked Then
            dtpUOutDate.Enabled = False
            mobCONection.EnableAll()
        End If
    End Sub

End Class
