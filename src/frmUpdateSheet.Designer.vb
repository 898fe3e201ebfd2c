<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUpdateSheet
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
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtUEst = New System.Windows.Forms.TextBox()
        Me.txtUDeRep = New System.Windows.Forms.TextBox()
        Me.txtUNonComp = New System.Windows.Forms.TextBox()
        Me.txtUGenState = New System.Windows.Forms.TextBox()
        Me.txtUAccDel = New System.Windows.Forms.TextBox()
        Me.txtUSerImei = New System.Windows.Forms.TextBox()
        Me.cbUModel = New System.Windows.Forms.ComboBox()
        Me.cbUBrand = New System.Windows.Forms.ComboBox()
        Me.cbUEquType = New System.Windows.Forms.ComboBox()
        Me.cbUReState = New System.Windows.Forms.ComboBox()
        Me.cbUReType = New System.Windows.Forms.ComboBox()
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
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnUClose = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtUPincode = New System.Windows.Forms.TextBox()
        Me.txtUComp = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtUCity = New System.Windows.Forms.TextBox()
        Me.txtUAddress = New System.Windows.Forms.TextBox()
        Me.txtUEmail = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.llUPSelectContact = New System.Windows.Forms.LinkLabel()
        Me.txtUFName = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtUMobile = New System.Windows.Forms.TextBox()
        Me.txtULName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtUPhone = New System.Windows.Forms.TextBox()
        Me.dtpUOutDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpUInDate = New System.Windows.Forms.DateTimePicker()
        Me.cbUCClose = New System.Windows.Forms.CheckBox()
        Me.txtUSheetNo = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnUSave = New System.Windows.Forms.Button()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtUEst)
        Me.GroupBox2.Controls.Add(Me.txtUDeRep)
        Me.GroupBox2.Controls.Add(Me.txtUNonComp)
        Me.GroupBox2.Controls.Add(Me.txtUGenState)
        Me.GroupBox2.Controls.Add(Me.txtUAccDel)
        Me.GroupBox2.Controls.Add(Me.txtUSerImei)
        Me.GroupBox2.Controls.Add(Me.cbUModel)
        Me.GroupBox2.Controls.Add(Me.cbUBrand)
        Me.GroupBox2.Controls.Add(Me.cbUEquType)
        Me.GroupBox2.Controls.Add(Me.cbUReState)
        Me.GroupBox2.Controls.Add(Me.cbUReType)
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
        Me.GroupBox2.Location = New System.Drawing.Point(28, 217)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(681, 354)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Equipment Detail :"
        '
        'txtUEst
        '
        Me.txtUEst.Location = New System.Drawing.Point(540, 92)
        Me.txtUEst.Name = "txtUEst"
        Me.txtUEst.Size = New System.Drawing.Size(124, 20)
        Me.txtUEst.TabIndex = 17
        '
        'txtUDeRep
        '
        Me.txtUDeRep.Location = New System.Drawing.Point(19, 244)
        Me.txtUDeRep.Multiline = True
        Me.txtUDeRep.Name = "txtUDeRep"
        Me.txtUDeRep.Size = New System.Drawing.Size(333, 92)
        Me.txtUDeRep.TabIndex = 20
        '
        'txtUNonComp
        '
        Me.txtUNonComp.Location = New System.Drawing.Point(19, 149)
        Me.txtUNonComp.Multiline = True
        Me.txtUNonComp.Name = "txtUNonComp"
        Me.txtUNonComp.Size = New System.Drawing.Size(333, 76)
        Me.txtUNonComp.TabIndex = 18
        '
        'txtUGenState
        '
        Me.txtUGenState.Location = New System.Drawing.Point(359, 244)
        Me.txtUGenState.Multiline = True
        Me.txtUGenState.Name = "txtUGenState"
        Me.txtUGenState.Size = New System.Drawing.Size(305, 92)
        Me.txtUGenState.TabIndex = 21
        '
        'txtUAccDel
        '
        Me.txtUAccDel.Location = New System.Drawing.Point(358, 149)
        Me.txtUAccDel.Multiline = True
        Me.txtUAccDel.Name = "txtUAccDel"
        Me.txtUAccDel.Size = New System.Drawing.Size(306, 76)
        Me.txtUAccDel.TabIndex = 19
        '
        'txtUSerImei
        '
        Me.txtUSerImei.Location = New System.Drawing.Point(287, 92)
        Me.txtUSerImei.Name = "txtUSerImei"
        Me.txtUSerImei.Size = New System.Drawing.Size(247, 20)
        Me.txtUSerImei.TabIndex = 16
        '
        'cbUModel
        '
        Me.cbUModel.FormattingEnabled = True
        Me.cbUModel.Location = New System.Drawing.Point(540, 42)
        Me.cbUModel.Name = "cbUModel"
        Me.cbUModel.Size = New System.Drawing.Size(121, 21)
        Me.cbUModel.TabIndex = 15
        '
        'cbUBrand
        '
        Me.cbUBrand.FormattingEnabled = True
        Me.cbUBrand.Location = New System.Drawing.Point(413, 42)
        Me.cbUBrand.Name = "cbUBrand"
        Me.cbUBrand.Size = New System.Drawing.Size(121, 21)
        Me.cbUBrand.TabIndex = 14
        '
        'cbUEquType
        '
        Me.cbUEquType.FormattingEnabled = True
        Me.cbUEquType.Location = New System.Drawing.Point(286, 42)
        Me.cbUEquType.Name = "cbUEquType"
        Me.cbUEquType.Size = New System.Drawing.Size(121, 21)
        Me.cbUEquType.TabIndex = 13
        '
        'cbUReState
        '
        Me.cbUReState.FormattingEnabled = True
        Me.cbUReState.Location = New System.Drawing.Point(19, 92)
        Me.cbUReState.Name = "cbUReState"
        Me.cbUReState.Size = New System.Drawing.Size(156, 21)
        Me.cbUReState.TabIndex = 12
        '
        'cbUReType
        '
        Me.cbUReType.FormattingEnabled = True
        Me.cbUReType.Location = New System.Drawing.Point(19, 42)
        Me.cbUReType.Name = "cbUReType"
        Me.cbUReType.Size = New System.Drawing.Size(157, 21)
        Me.cbUReType.TabIndex = 11
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(540, 76)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(47, 13)
        Me.Label23.TabIndex = 41
        Me.Label23.Text = "Estiment"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(20, 228)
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
        Me.Label18.Size = New System.Drawing.Size(66, 13)
        Me.Label18.TabIndex = 36
        Me.Label18.Text = "Serial / IMEI"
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
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(466, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(79, 13)
        Me.Label12.TabIndex = 40
        Me.Label12.Text = "Outward Date :"
        '
        'btnUClose
        '
        Me.btnUClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnUClose.Location = New System.Drawing.Point(649, 586)
        Me.btnUClose.Name = "btnUClose"
        Me.btnUClose.Size = New System.Drawing.Size(75, 23)
        Me.btnUClose.TabIndex = 23
        Me.btnUClose.Text = "Cance&l"
        Me.btnUClose.UseVisualStyleBackColor = True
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
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(53, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Address :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(22, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Company Name :"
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
        'txtUPincode
        '
        Me.txtUPincode.Location = New System.Drawing.Point(422, 127)
        Me.txtUPincode.Name = "txtUPincode"
        Me.txtUPincode.Size = New System.Drawing.Size(236, 20)
        Me.txtUPincode.TabIndex = 9
        '
        'txtUComp
        '
        Me.txtUComp.Location = New System.Drawing.Point(110, 23)
        Me.txtUComp.Name = "txtUComp"
        Me.txtUComp.Size = New System.Drawing.Size(236, 20)
        Me.txtUComp.TabIndex = 2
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
        'txtUCity
        '
        Me.txtUCity.Location = New System.Drawing.Point(422, 101)
        Me.txtUCity.Name = "txtUCity"
        Me.txtUCity.Size = New System.Drawing.Size(236, 20)
        Me.txtUCity.TabIndex = 8
        '
        'txtUAddress
        '
        Me.txtUAddress.Location = New System.Drawing.Point(110, 101)
        Me.txtUAddress.Multiline = True
        Me.txtUAddress.Name = "txtUAddress"
        Me.txtUAddress.Size = New System.Drawing.Size(236, 46)
        Me.txtUAddress.TabIndex = 10
        '
        'txtUEmail
        '
        Me.txtUEmail.Location = New System.Drawing.Point(422, 75)
        Me.txtUEmail.Name = "txtUEmail"
        Me.txtUEmail.Size = New System.Drawing.Size(236, 20)
        Me.txtUEmail.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(25, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(61, 13)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "Sheet No. :"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.llUPSelectContact)
        Me.GroupBox1.Controls.Add(Me.txtUPincode)
        Me.GroupBox1.Controls.Add(Me.txtUComp)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtUCity)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtUAddress)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtUEmail)
        Me.GroupBox1.Controls.Add(Me.txtUFName)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtUMobile)
        Me.GroupBox1.Controls.Add(Me.txtULName)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtUPhone)
        Me.GroupBox1.Location = New System.Drawing.Point(28, 49)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(681, 162)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Customer Detail :"
        '
        'llUPSelectContact
        '
        Me.llUPSelectContact.AutoSize = True
        Me.llUPSelectContact.Location = New System.Drawing.Point(13, 137)
        Me.llUPSelectContact.Name = "llUPSelectContact"
        Me.llUPSelectContact.Size = New System.Drawing.Size(77, 13)
        Me.llUPSelectContact.TabIndex = 21
        Me.llUPSelectContact.TabStop = True
        Me.llUPSelectContact.Text = "Select Contact"
        '
        'txtUFName
        '
        Me.txtUFName.Location = New System.Drawing.Point(422, 23)
        Me.txtUFName.Name = "txtUFName"
        Me.txtUFName.Size = New System.Drawing.Size(236, 20)
        Me.txtUFName.TabIndex = 3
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
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(40, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Mobile No. :"
        '
        'txtUMobile
        '
        Me.txtUMobile.Location = New System.Drawing.Point(110, 75)
        Me.txtUMobile.Name = "txtUMobile"
        Me.txtUMobile.Size = New System.Drawing.Size(236, 20)
        Me.txtUMobile.TabIndex = 6
        '
        'txtULName
        '
        Me.txtULName.Location = New System.Drawing.Point(110, 49)
        Me.txtULName.Name = "txtULName"
        Me.txtULName.Size = New System.Drawing.Size(236, 20)
        Me.txtULName.TabIndex = 4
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
        'txtUPhone
        '
        Me.txtUPhone.Location = New System.Drawing.Point(422, 49)
        Me.txtUPhone.Name = "txtUPhone"
        Me.txtUPhone.Size = New System.Drawing.Size(236, 20)
        Me.txtUPhone.TabIndex = 5
        '
        'dtpUOutDate
        '
        Me.dtpUOutDate.CustomFormat = "dd/MM/yyyy"
        Me.dtpUOutDate.Enabled = False
        Me.dtpUOutDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpUOutDate.Location = New System.Drawing.Point(550, 16)
        Me.dtpUOutDate.Name = "dtpUOutDate"
        Me.dtpUOutDate.Size = New System.Drawing.Size(84, 20)
        Me.dtpUOutDate.TabIndex = 24
        Me.dtpUOutDate.Value = New Date(2019, 10, 5, 0, 0, 0, 0)
        '
        'dtpUInDate
        '
        Me.dtpUInDate.CustomFormat = "dd/MM/yyyy"
        Me.dtpUInDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpUInDate.Location = New System.Drawing.Point(377, 16)
        Me.dtpUInDate.Name = "dtpUInDate"
        Me.dtpUInDate.Size = New System.Drawing.Size(84, 20)
        Me.dtpUInDate.TabIndex = 1
        Me.dtpUInDate.Value = New Date(2017, 9, 18, 0, 0, 0, 0)
        '
        'cbUCClose
        '
        Me.cbUCClose.AutoSize = True
        Me.cbUCClose.Location = New System.Drawing.Point(639, 18)
        Me.cbUCClose.Name = "cbUCClose"
        Me.cbUCClose.Size = New System.Drawing.Size(70, 17)
        Me.cbUCClose.TabIndex = 25
        Me.cbUCClose.Text = "&Returned"
        Me.cbUCClose.UseVisualStyleBackColor = True
        '
        'txtUSheetNo
        '
        Me.txtUSheetNo.Location = New System.Drawing.Point(92, 16)
        Me.txtUSheetNo.Name = "txtUSheetNo"
        Me.txtUSheetNo.ReadOnly = True
        Me.txtUSheetNo.Size = New System.Drawing.Size(100, 20)
        Me.txtUSheetNo.TabIndex = 0
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(301, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(71, 13)
        Me.Label11.TabIndex = 39
        Me.Label11.Text = "Inward Date :"
        '
        'btnUSave
        '
        Me.btnUSave.Location = New System.Drawing.Point(568, 586)
        Me.btnUSave.Name = "btnUSave"
        Me.btnUSave.Size = New System.Drawing.Size(75, 23)
        Me.btnUSave.TabIndex = 22
        Me.btnUSave.Text = "&Save"
        Me.btnUSave.UseVisualStyleBackColor = True
        '
        'frmUpdateSheet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnUClose
        Me.ClientSize = New System.Drawing.Size(736, 621)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.btnUClose)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.dtpUOutDate)
        Me.Controls.Add(Me.dtpUInDate)
        Me.Controls.Add(Me.cbUCClose)
        Me.Controls.Add(Me.txtUSheetNo)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.btnUSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUpdateSheet"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Update Sheet"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents txtUEst As TextBox
    Friend WithEvents txtUDeRep As TextBox
    Friend WithEvents txtUNonComp As TextBox
    Friend WithEvents txtUGenState As TextBox
    Friend WithEvents txtUAccDel As TextBox
    Friend WithEvents txtUSerImei As TextBox
    Friend WithEvents cbUModel As ComboBox
    Friend WithEvents cbUBrand As ComboBox
    Friend WithEvents cbUEquType As ComboBox
    Friend WithEvents cbUReState As ComboBox
    Friend WithEvents cbUReType As ComboBox
    Friend WithEvents Label23 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents btnUClose As Button
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents txtUPincode As TextBox
    Friend WithEvents txtUComp As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents txtUCity As TextBox
    Friend WithEvents txtUAddress As TextBox
    Friend WithEvents txtUEmail As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents txtUFName As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents txtUMobile As TextBox
    Friend WithEvents txtULName As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents txtUPhone As TextBox
    Friend WithEvents dtpUOutDate As DateTimePicker
    Friend WithEvents dtpUInDate As DateTimePicker
    Friend WithEvents txtUSheetNo As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents btnUSave As Button
    Public WithEvents cbUCClose As CheckBox
    Friend WithEvents llUPSelectContact As LinkLabel
End Class
