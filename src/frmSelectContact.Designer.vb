<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectContact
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btn_sc_cancel = New System.Windows.Forms.Button()
        Me.btn_sc_select = New System.Windows.Forms.Button()
        Me.cb_sc_search_by = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_sc_search = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dgv_sc_details = New System.Windows.Forms.DataGridView()
        Me.Panel1.SuspendLayout()
        CType(Me.dgv_sc_details, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel1.Controls.Add(Me.btn_sc_cancel)
        Me.Panel1.Controls.Add(Me.btn_sc_select)
        Me.Panel1.Controls.Add(Me.cb_sc_search_by)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txt_sc_search)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(887, 47)
        Me.Panel1.TabIndex = 0
        '
        'btn_sc_cancel
        '
        Me.btn_sc_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_sc_cancel.Location = New System.Drawing.Point(719, 12)
        Me.btn_sc_cancel.Name = "btn_sc_cancel"
        Me.btn_sc_cancel.Size = New System.Drawing.Size(75, 23)
        Me.btn_sc_cancel.TabIndex = 2
        Me.btn_sc_cancel.Text = "Cancel"
        Me.btn_sc_cancel.UseVisualStyleBackColor = True
        Me.btn_sc_cancel.Visible = False
        '
        'btn_sc_select
        '
        Me.btn_sc_select.Location = New System.Drawing.Point(800, 12)
        Me.btn_sc_select.Name = "btn_sc_select"
        Me.btn_sc_select.Size = New System.Drawing.Size(75, 23)
        Me.btn_sc_select.TabIndex = 4
        Me.btn_sc_select.Text = "Select"
        Me.btn_sc_select.UseVisualStyleBackColor = True
        '
        'cb_sc_search_by
        '
        Me.cb_sc_search_by.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_sc_search_by.FormattingEnabled = True
        Me.cb_sc_search_by.Items.AddRange(New Object() {"Select One...", "Company Name", "First Name", "City"})
        Me.cb_sc_search_by.Location = New System.Drawing.Point(373, 13)
        Me.cb_sc_search_by.Name = "cb_sc_search_by"
        Me.cb_sc_search_by.Size = New System.Drawing.Size(165, 21)
        Me.cb_sc_search_by.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(308, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Search By:"
        '
        'txt_sc_search
        '
        Me.txt_sc_search.Enabled = False
        Me.txt_sc_search.Location = New System.Drawing.Point(62, 13)
        Me.txt_sc_search.Name = "txt_sc_search"
        Me.txt_sc_search.Size = New System.Drawing.Size(234, 20)
        Me.txt_sc_search.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Search:"
        '
        'dgv_sc_details
        '
        Me.dgv_sc_details.AllowUserToAddRows = False
        Me.dgv_sc_details.AllowUserToDeleteRows = False
        Me.dgv_sc_details.AllowUserToResizeColumns = False
        Me.dgv_sc_details.AllowUserToResizeRows = False
        Me.dgv_sc_details.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv_sc_details.BackgroundColor = System.Drawing.Color.White
        Me.dgv_sc_details.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgv_sc_details.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_sc_details.EnableHeadersVisualStyles = False
        Me.dgv_sc_details.Location = New System.Drawing.Point(0, 47)
        Me.dgv_sc_details.MultiSelect = False
        Me.dgv_sc_details.Name = "dgv_sc_details"
        Me.dgv_sc_details.ReadOnly = True
        Me.dgv_sc_details.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgv_sc_details.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_sc_details.ShowCellErrors = False
        Me.dgv_sc_details.ShowCellToolTips = False
        Me.dgv_sc_details.ShowEditingIcon = False
        Me.dgv_sc_details.ShowRowErrors = False
        Me.dgv_sc_details.Size = New System.Drawing.Size(887, 553)
        Me.dgv_sc_details.TabIndex = 1
        Me.dgv_sc_details.TabStop = False
        '
        'frmSelectContact
        '
        Me.AcceptButton = Me.btn_sc_select
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btn_sc_cancel
        Me.ClientSize = New System.Drawing.Size(887, 600)
        Me.Controls.Add(Me.dgv_sc_details)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelectContact"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select Contact"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dgv_sc_details, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents cb_sc_search_by As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txt_sc_search As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents dgv_sc_details As DataGridView
    Friend WithEvents btn_sc_select As Button
    Friend WithEvents btn_sc_cancel As Button
End Class
