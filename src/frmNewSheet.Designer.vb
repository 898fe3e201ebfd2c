<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewSheet
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btnCDClose = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtCDFName = New System.Windows.Forms.TextBox()
        Me.txtCDLName = New System.Windows.Forms.TextBox()
        Me.txtCDPhone = New System.Windows.Forms.TextBox()
        Me.txtCDMobile = New System.Windows.Forms.TextBox()
        Me.txtCDEmail = New System.Windows.Forms.TextBox()
        Me.txtCDAddress = New System.Windows.Forms.TextBox()
        Me.txtCDCity = New System.Windows.Forms.TextBox()
        Me.txtCDComp = New System.Windows.Forms.TextBox()
        Me.btnCDSave = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtCDPincode = New System.Windows.Forms.TextBox()
        Me.gbContactDetails = New System.Windows.Forms.GroupBox()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.llSelectContact = New System.Windows.Forms.LinkLabel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtSheetNo = New System.Windows.Forms.TextBox()
        Me.dtpInDate = New System.Windows.Forms.DateTimePicker()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.llNMo = New System.Windows.Forms.LinkLabel()
        Me.llNBRD = New System.Windows.Forms.LinkLabel()
        Me.llNET = New System.Windows.Forms.LinkLabel()
        Me.llNRS = New System.Windows.Forms.LinkLabel()
        Me.llNRT = New System.Windows.Forms.LinkLabel()
        Me.txtEst = New System.Windows.Forms.TextBox()
        Me.txtDeReport = New System.Windows.Forms.TextBox()
        Me.txtNonComp = New System.Windows.Forms.TextBox()
        Me.txtGenState = New System.Windows.Forms.TextBox()
        Me.txtAccDeli = New System.Windows.Forms.TextBox()
        Me.txtSerialImei = New System.Windows.Forms.TextBox()
        Me.cbModel = New System.Windows.Forms.ComboBox()
        Me.cbBrand = New System.Windows.Forms.ComboBox()
        Me.cbEqType = New System.Windows.Forms.ComboBox()
        Me.cbReState = New System.Windows.Forms.ComboBox()
        Me.cbReType = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.gbContactDetails.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCDClose
        '
        Me.btnCDClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCDClose.Location = New System.Drawing.Point(644, 584)
        Me.btnCDClose.Name = "btnCDClose"
        Me.btnCDClose.Size = New System.Drawing.Size(75, 23)
        Me.btnCDClose.TabIndex = 28
        Me.btnCDClose.Text = "&Cancel"
        Me.btnCDClose.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(353, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "First Name :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(40, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Last Name :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(352, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Phone No. :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(40, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Mobile No. :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(374, 78)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "E-Mail :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(53, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Address :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(386, 104)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "City :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Company Name :"
        '
        'txtCDFName
        '
        Me.txtCDFName.Location = New System.Drawing.Point(422, 23)
        Me.txtCDFName.Name = "txtCDFName"
        Me.txtCDFName.Size = New System.Drawing.Size(236, 20)
        Me.txtCDFName.TabIndex = 2
        '
        'txtCDLName
        '
        Me.txtCDLName.Location = New System.Drawing.Point(110, 49)
        Me.txtCDLName.Name = "txtCDLName"
        Me.txtCDLName.Size = New System.Drawing.Size(236, 20)
        Me.txtCDLName.TabIndex = 3
        '
        'txtCDPhone
        '
        Me.txtCDPhone.Location = New System.Drawing.Point(422, 49)
        Me.txtCDPhone.Name = "txtCDPhone"
        Me.txtCDPhone.Size = New System.Drawing.Size(236, 20)
        Me.txtCDPhone.TabIndex = 4
        '
        'txtCDMobile
        '
        Me.txtCDMobile.Location = New System.Drawing.Point(110, 75)
        Me.txtCDMobile.Name = "txtCDMobile"
        Me.txtCDMobile.Size = New System.Drawing.Size(236, 20)
        Me.txtCDMobile.TabIndex = 5
        '
        'txtCDEmail
        '
        Me.txtCDEmail.Location = New System.Drawing.Point(422, 75)
        Me.txtCDEmail.Name = "txtCDEmail"
        Me.txtCDEmail.Size = New System.Drawing.Size(236, 20)
        Me.txtCDEmail.TabIndex = 6
        '
        'txtCDAddress
        '
        Me.txtCDAddress.Location = New System.Drawing.Point(110, 101)
        Me.txtCDAddress.Multiline = True
        Me.txtCDAddress.Name = "txtCDAddress"
        Me.txtCDAddress.Size = New System.Drawing.Size(236, 46)
        Me.txtCDAddress.TabIndex = 9
        '
        'txtCDCity
        '
        Me.txtCDCity.Location = New System.Drawing.Point(422, 101)
        Me.txtCDCity.Name = "txtCDCity"
        Me.txtCDCity.Size = New System.Drawing.Size(236, 20)
        Me.txtCDCity.TabIndex = 7
        '
        'txtCDComp
        '
        Me.txtCDComp.Location = New System.Drawing.Point(110, 23)
        Me.txtCDComp.Name = "txtCDComp"
        Me.txtCDComp.Size = New System.Drawing.Size(236, 20)
        Me.txtCDComp.TabIndex = 1
        '
        'btnCDSave
        '
        Me.btnCDSave.Location = New System.Drawing.Point(563, 584)
        Me.btnCDSave.Name = "btnCDSave"
        Me.btnCDSave.Size = New System.Drawing.Size(75, 23)
        Me.btnCDSave.TabIndex = 27
        Me.btnCDSave.Text = "&Save"
        Me.btnCDSave.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(364, 130)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 13)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Pincode :"
        '
        'txtCDPincode
        '
        Me.txtCDPincode.Location = New System.Drawing.Point(422, 127)
        Me.txtCDPincode.Name = "txtCDPincode"
        Me.txtCDPincode.Size = New System.Drawing.Size(236, 20)
        Me.txtCDPincode.TabIndex = 8
        '
        'gbContactDetails
        '
        Me.gbContactDetails.Controls.Add(Me.lblMessage)
        Me.gbContactDetails.Controls.Add(Me.llSelectContact)
        Me.gbContactDetails.Controls.Add(Me.txtCDPincode)
        Me.gbContactDetails.Controls.Add(Me.txtCDComp)
        Me.gbContactDetails.Controls.Add(Me.Label9)
        Me.gbContactDetails.Controls.Add(Me.Label7)
        Me.gbContactDetails.Controls.Add(Me.Label6)
        Me.gbContactDetails.Controls.Add(Me.txtCDCity)
        Me.gbContactDetails.Controls.Add(Me.Label8)
        Me.gbContactDetails.Controls.Add(Me.txtCDAddress)
        Me.gbContactDetails.Controls.Add(Me.Label5)
        Me.gbContactDetails.Controls.Add(Me.txtCDEmail)
        Me.gbContactDetails.Controls.Add(Me.txtCDFName)
        Me.gbContactDetails.Controls.Add(Me.Label1)
        Me.gbContactDetails.Controls.Add(Me.Label4)
        Me.gbContactDetails.Controls.Add(Me.txtCDMobile)
        Me.gbContactDetails.Controls.Add(Me.txtCDLName)
        Me.gbContactDetails.Controls.Add(Me.Label2)
        Me.gbContactDetails.Controls.Add(Me.Label3)
        Me.gbContactDetails.Controls.Add(Me.txtCDPhone)
        Me.gbContactDetails.Location = New System.Drawing.Point(25, 48)
        Me.gbContactDetails.Name = "gbContactDetails"
        Me.gbContactDetails.Size = New System.Drawing.Size(681, 174)
        Me.gbContactDetails.TabIndex = 1
        Me.gbContactDetails.TabStop = False
        Me.gbContactDetails.Text = "Customer Detail :"
        '
        'lblMessage
        '
        Me.lblMessage.Location = New System.Drawing.Point(286, 155)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(389, 13)
        Me.lblMessage.TabIndex = 22
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'llSelectContact
        '
        Me.llSelectContact.AutoSize = True
        Me.llSelectContact.Location = New System.Drawing.Point(6, 155)
        Me.llSelectContact.Name = "llSelectContact"
        Me.llSelectContact.Size = New System.Drawing.Size(77, 13)
        Me.llSelectContact.TabIndex = 10
        Me.llSelectContact.TabStop = True
        Me.llSelectContact.Text = "Select Contact"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(22, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(61, 13)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "Sheet No. :"
        '
        'txtSheetNo
        '
        Me.txtSheetNo.Location = New System.Drawing.Point(89, 16)
        Me.txtSheetNo.Name = "txtSheetNo"
        Me.txtSheetNo.ReadOnly = True
        Me.txtSheetNo.Size = New System.Drawing.Size(143, 20)
        Me.txtSheetNo.TabIndex = 0
        '
        'dtpInDate
        '
        Me.dtpInDate.CustomFormat = ""
        Me.dtpInDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpInDate.Location = New System.Drawing.Point(622, 16)
        Me.dtpInDate.Name = "dtpInDate"
        Me.dtpInDate.Size = New System.Drawing.Size(84, 20)
        Me.dtpInDate.TabIndex = 29
        Me.dtpInDate.Value = New Date(2019, 10, 5, 0, 0, 0, 0)
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(545, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(71, 13)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "Inward Date :"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.llNMo)
        Me.GroupBox2.Controls.Add(Me.llNBRD)
        Me.GroupBox2.Controls.Add(Me.llNET)
        Me.GroupBox2.Controls.Add(Me.llNRS)
        Me.GroupBox2.Controls.Add(Me.llNRT)
        Me.GroupBox2.Controls.Add(Me.txtEst)
        Me.GroupBox2.Controls.Add(Me.txtDeReport)
        Me.GroupBox2.Controls.Add(Me.txtNonComp)
        Me.GroupBox2.Controls.Add(Me.txtGenState)
        Me.GroupBox2.Controls.Add(Me.txtAccDeli)
        Me.GroupBox2.Controls.Add(Me.txtSerialImei)
        Me.GroupBox2.Controls.Add(Me.cbModel)
        Me.GroupBox2.Controls.Add(Me.cbBrand)
        Me.GroupBox2.Controls.Add(Me.cbEqType)
        Me.GroupBox2.Controls.Add(Me.cbReState)
        Me.GroupBox2.Controls.Add(Me.cbReType)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Location = New System.Drawing.Point(25, 228)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(681, 347)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Equipment Detail :"
        '
        'llNMo
        '
        Me.llNMo.AutoSize = True
        Me.llNMo.Location = New System.Drawing.Point(635, 26)
        Me.llNMo.Name = "llNMo"
        Me.llNMo.Size = New System.Drawing.Size(26, 13)
        Me.llNMo.TabIndex = 22
        Me.llNMo.TabStop = True
        Me.llNMo.Text = "Add"
        '
        'llNBRD
        '
        Me.llNBRD.AutoSize = True
        Me.llNBRD.Location = New System.Drawing.Point(508, 26)
        Me.llNBRD.Name = "llNBRD"
        Me.llNBRD.Size = New System.Drawing.Size(26, 13)
        Me.llNBRD.TabIndex = 21
        Me.llNBRD.TabStop = True
        Me.llNBRD.Text = "Add"
        '
        'llNET
        '
        Me.llNET.AutoSize = True
        Me.llNET.Location = New System.Drawing.Point(381, 26)
        Me.llNET.Name = "llNET"
        Me.llNET.Size = New System.Drawing.Size(26, 13)
        Me.llNET.TabIndex = 20
        Me.llNET.TabStop = True
        Me.llNET.Text = "Add"
        '
        'llNRS
        '
        Me.llNRS.AutoSize = True
        Me.llNRS.Location = New System.Drawing.Point(181, 96)
        Me.llNRS.Name = "llNRS"
        Me.llNRS.Size = New System.Drawing.Size(26, 13)
        Me.llNRS.TabIndex = 19
        Me.llNRS.TabStop = True
        Me.llNRS.Text = "Add"
        '
        'llNRT
        '
        Me.llNRT.AutoSize = True
        Me.llNRT.Location = New System.Drawing.Point(182, 47)
        Me.llNRT.Name = "llNRT"
        Me.llNRT.Size = New System.Drawing.Size(26, 13)
        Me.llNRT.TabIndex = 18
        Me.llNRT.TabStop = True
        Me.llNRT.Text = "Add"
        '
        'txtEst
        '
        Me.txtEst.Location = New System.Drawing.Point(540, 92)
        Me.txtEst.Name = "txtEst"
        Me.txtEst.Size = New System.Drawing.Size(121, 20)
        Me.txtEst.TabIndex = 17
        '
        'txtDeReport
        '
        Me.txtDeReport.Location = New System.Drawing.Point(19, 244)
        Me.txtDeReport.Multiline = True
        Me.txtDeReport.Name = "txtDeReport"
        Me.txtDeReport.Size = New System.Drawing.Size(330, 92)
        Me.txtDeReport.TabIndex = 25
        '
        'txtNonComp
        '
        Me.txtNonComp.Location = New System.Drawing.Point(19, 149)
        Me.txtNonComp.Multiline = True
        Me.txtNonComp.Name = "txtNonComp"
        Me.txtNonComp.Size = New System.Drawing.Size(330, 76)
        Me.txtNonComp.TabIndex = 23
        '
        'txtGenState
        '
        Me.txtGenState.Location = New System.Drawing.Point(359, 244)
        Me.txtGenState.Multiline = True
        Me.txtGenState.Name = "txtGenState"
        Me.txtGenState.Size = New System.Drawing.Size(306, 92)
        Me.txtGenState.TabIndex = 26
        '
        'txtAccDeli
        '
        Me.txtAccDeli.Location = New System.Drawing.Point(358, 149)
        Me.txtAccDeli.Multiline = True
        Me.txtAccDeli.Name = "txtAccDeli"
        Me.txtAccDeli.Size = New System.Drawing.Size(306, 76)
        Me.txtAccDeli.TabIndex = 24
        '
        'txtSerialImei
        '
        Me.txtSerialImei.Location = New System.Drawing.Point(286, 92)
        Me.txtSerialImei.Name = "txtSerialImei"
        Me.txtSerialImei.Size = New System.Drawing.Size(248, 20)
        Me.txtSerialImei.TabIndex = 16
        '
        'cbModel
        '
        Me.cbModel.FormattingEnabled = True
        Me.cbModel.Location = New System.Drawing.Point(540, 42)
        Me.cbModel.Name = "cbModel"
        Me.cbModel.Size = New System.Drawing.Size(121, 21)
        Me.cbModel.TabIndex = 15
        '
        'cbBrand
        '
        Me.cbBrand.FormattingEnabled = True
        Me.cbBrand.Location = New System.Drawing.Point(413, 42)
        Me.cbBrand.Name = "cbBrand"
        Me.cbBrand.Size = New System.Drawing.Size(121, 21)
        Me.cbBrand.TabIndex = 14
        '
        'cbEqType
        '
        Me.cbEqType.FormattingEnabled = True
        Me.cbEqType.Location = New System.Drawing.Point(286, 42)
        Me.cbEqType.Name = "cbEqType"
        Me.cbEqType.Size = New System.Drawing.Size(121, 21)
        Me.cbEqType.TabIndex = 13
        '
        'cbReState
        '
        Me.cbReState.FormattingEnabled = True
        Me.cbReState.Location = New System.Drawing.Point(19, 92)
        Me.cbReState.Name = "cbReState"
        Me.cbReState.Size = New System.Drawing.Size(156, 21)
        Me.cbReState.TabIndex = 12
        '
        'cbReType
        '
        Me.cbReType.FormattingEnabled = True
        Me.cbReType.Location = New System.Drawing.Point(19, 42)
        Me.cbReType.Name = "cbReType"
        Me.cbReType.Size = New System.Drawing.Size(157, 21)
        Me.cbReType.TabIndex = 11
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(538, 76)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(47, 13)
        Me.Label23.TabIndex = 41
        Me.Label23.Text = "Estiment"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(16, 228)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(74, 13)
        Me.Label22.TabIndex = 40
        Me.Label22.Text = "Defect Report"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(16, 133)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(85, 13)
        Me.Label21.TabIndex = 39
        Me.Label21.Text = "Non Compliance"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(356, 228)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(95, 13)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "General Statement"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(355, 133)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(112, 13)
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "Accessories Delivered"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(283, 76)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(106, 13)
        Me.Label18.TabIndex = 36
        Me.Label18.Text = "Serial / IMEI Number"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(537, 26)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(36, 13)
        Me.Label17.TabIndex = 35
        Me.Label17.Text = "Model"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(410, 26)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(35, 13)
        Me.Label16.TabIndex = 34
        Me.Label16.Text = "Brand"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(283, 26)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(84, 13)
        Me.Label15.TabIndex = 33
        Me.Label15.Text = "Equipment Type"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(16, 76)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(66, 13)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "Repair State"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(16, 26)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(65, 13)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "Repair Type"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'frmNewSheet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCDClose
        Me.ClientSize = New System.Drawing.Size(731, 619)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.dtpInDate)
        Me.Controls.Add(Me.txtSheetNo)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.btnCDSave)
        Me.Controls.Add(Me.btnCDClose)
        Me.Controls.Add(Me.gbContactDetails)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNewSheet"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "New Sheet"
        Me.gbContactDetails.ResumeLayout(False)
        Me.gbContactDetails.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCDClose As System.Windows.Forms.Button
    Friend WithEvents txtCDComp As System.Windows.Forms.TextBox
    Friend WithEvents txtCDCity As System.Windows.Forms.TextBox
    Friend WithEvents txtCDAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtCDEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtCDMobile As System.Windows.Forms.TextBox
    Friend WithEvents txtCDPhone As System.Windows.Forms.TextBox
    Friend WithEvents txtCDLName As System.Windows.Forms.TextBox
    Friend WithEvents txtCDFName As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCDSave As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtCDPincode As System.Windows.Forms.TextBox
    Friend WithEvents gbContactDetails As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtSheetNo As System.Windows.Forms.TextBox
    Friend WithEvents dtpInDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtSerialImei As System.Windows.Forms.TextBox
    Friend WithEvents cbModel As System.Windows.Forms.ComboBox
    Friend WithEvents cbBrand As System.Windows.Forms.ComboBox
    Friend WithEvents cbEqType As System.Windows.Forms.ComboBox
    Friend WithEvents cbReState As System.Windows.Forms.ComboBox
    Friend WithEvents cbReType As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtEst As System.Windows.Forms.TextBox
    Friend WithEvents txtDeReport As System.Windows.Forms.TextBox
    Friend WithEvents txtNonComp As System.Windows.Forms.TextBox
    Friend WithEvents txtGenState As System.Windows.Forms.TextBox
    Friend WithEvents txtAccDeli As System.Windows.Forms.TextBox
    Friend WithEvents llNMo As System.Windows.Forms.LinkLabel
    Friend WithEvents llNBRD As System.Windows.Forms.LinkLabel
    Friend WithEvents llNET As System.Windows.Forms.LinkLabel
    Friend WithEvents llNRS As System.Windows.Forms.LinkLabel
    Friend WithEvents llNRT As System.Windows.Forms.LinkLabel
    Friend WithEvents llSelectContact As System.Windows.Forms.LinkLabel
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
