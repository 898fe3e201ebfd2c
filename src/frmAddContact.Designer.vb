<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddContact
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_cb_cname = New System.Windows.Forms.TextBox()
        Me.btn_cb_save = New System.Windows.Forms.Button()
        Me.txt_cb_fname = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_cb_lname = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_cb_pno = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_cb_mno = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt_cb_email = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt_cb_city = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt_cb_pin = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txt_cb_address = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btn_cb_cancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Company Name:"
        '
        'txt_cb_cname
        '
        Me.txt_cb_cname.Location = New System.Drawing.Point(108, 18)
        Me.txt_cb_cname.Name = "txt_cb_cname"
        Me.txt_cb_cname.Size = New System.Drawing.Size(193, 20)
        Me.txt_cb_cname.TabIndex = 0
        '
        'btn_cb_save
        '
        Me.btn_cb_save.Location = New System.Drawing.Point(413, 189)
        Me.btn_cb_save.Name = "btn_cb_save"
        Me.btn_cb_save.Size = New System.Drawing.Size(75, 23)
        Me.btn_cb_save.TabIndex = 9
        Me.btn_cb_save.Text = "Save"
        Me.btn_cb_save.UseVisualStyleBackColor = True
        '
        'txt_cb_fname
        '
        Me.txt_cb_fname.Location = New System.Drawing.Point(108, 51)
        Me.txt_cb_fname.Name = "txt_cb_fname"
        Me.txt_cb_fname.Size = New System.Drawing.Size(193, 20)
        Me.txt_cb_fname.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(42, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "First Name:"
        '
        'txt_cb_lname
        '
        Me.txt_cb_lname.Location = New System.Drawing.Point(108, 84)
        Me.txt_cb_lname.Name = "txt_cb_lname"
        Me.txt_cb_lname.Size = New System.Drawing.Size(193, 20)
        Me.txt_cb_lname.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(41, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Last Name:"
        '
        'txt_cb_pno
        '
        Me.txt_cb_pno.Location = New System.Drawing.Point(374, 18)
        Me.txt_cb_pno.Name = "txt_cb_pno"
        Me.txt_cb_pno.Size = New System.Drawing.Size(193, 20)
        Me.txt_cb_pno.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(307, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Phone No.:"
        '
        'txt_cb_mno
        '
        Me.txt_cb_mno.Location = New System.Drawing.Point(374, 51)
        Me.txt_cb_mno.Name = "txt_cb_mno"
        Me.txt_cb_mno.Size = New System.Drawing.Size(193, 20)
        Me.txt_cb_mno.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(307, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Mobile No.:"
        '
        'txt_cb_email
        '
        Me.txt_cb_email.Location = New System.Drawing.Point(374, 84)
        Me.txt_cb_email.Name = "txt_cb_email"
        Me.txt_cb_email.Size = New System.Drawing.Size(193, 20)
        Me.txt_cb_email.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(332, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "EMail:"
        '
        'txt_cb_city
        '
        Me.txt_cb_city.Location = New System.Drawing.Point(108, 117)
        Me.txt_cb_city.Name = "txt_cb_city"
        Me.txt_cb_city.Size = New System.Drawing.Size(193, 20)
        Me.txt_cb_city.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(75, 120)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(27, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "City:"
        '
        'txt_cb_pin
        '
        Me.txt_cb_pin.Location = New System.Drawing.Point(108, 150)
        Me.txt_cb_pin.Name = "txt_cb_pin"
        Me.txt_cb_pin.Size = New System.Drawing.Size(193, 20)
        Me.txt_cb_pin.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(53, 153)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Pincode:"
        '
        'txt_cb_address
        '
        Me.txt_cb_address.Location = New System.Drawing.Point(374, 117)
        Me.txt_cb_address.Multiline = True
        Me.txt_cb_address.Name = "txt_cb_address"
        Me.txt_cb_address.Size = New System.Drawing.Size(193, 53)
        Me.txt_cb_address.TabIndex = 8
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(320, 120)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Address:"
        '
        'btn_cb_cancel
        '
        Me.btn_cb_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_cb_cancel.Location = New System.Drawing.Point(500, 189)
        Me.btn_cb_cancel.Name = "btn_cb_cancel"
        Me.btn_cb_cancel.Size = New System.Drawing.Size(75, 23)
        Me.btn_cb_cancel.TabIndex = 10
        Me.btn_cb_cancel.Text = "Cancel"
        Me.btn_cb_cancel.UseVisualStyleBackColor = True
        '
        'frmAddContact
        '
        Me.AcceptButton = Me.btn_cb_save
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btn_cb_cancel
        Me.ClientSize = New System.Drawing.Size(587, 224)
        Me.Controls.Add(Me.btn_cb_cancel)
        Me.Controls.Add(Me.txt_cb_address)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txt_cb_pin)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txt_cb_city)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txt_cb_email)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txt_cb_mno)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txt_cb_pno)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt_cb_lname)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt_cb_fname)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btn_cb_save)
        Me.Controls.Add(Me.txt_cb_cname)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAddContact"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add New Contact"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_cb_cname As System.Windows.Forms.TextBox
    Friend WithEvents btn_cb_save As System.Windows.Forms.Button
    Friend WithEvents txt_cb_fname As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_cb_lname As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_cb_pno As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_cb_mno As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt_cb_email As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt_cb_city As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txt_cb_pin As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txt_cb_address As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btn_cb_cancel As System.Windows.Forms.Button
End Class
