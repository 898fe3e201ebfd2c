<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShowContact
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
        Me.dgv_vc_details = New System.Windows.Forms.DataGridView()
        CType(Me.dgv_vc_details, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgv_vc_details
        '
        Me.dgv_vc_details.AllowUserToAddRows = False
        Me.dgv_vc_details.AllowUserToDeleteRows = False
        Me.dgv_vc_details.AllowUserToResizeColumns = False
        Me.dgv_vc_details.AllowUserToResizeRows = False
        Me.dgv_vc_details.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv_vc_details.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgv_vc_details.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_vc_details.EnableHeadersVisualStyles = False
        Me.dgv_vc_details.Location = New System.Drawing.Point(0, 0)
        Me.dgv_vc_details.MultiSelect = False
        Me.dgv_vc_details.Name = "dgv_vc_details"
        Me.dgv_vc_details.ReadOnly = True
        Me.dgv_vc_details.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgv_vc_details.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_vc_details.ShowCellErrors = False
        Me.dgv_vc_details.ShowCellToolTips = False
        Me.dgv_vc_details.ShowEditingIcon = False
        Me.dgv_vc_details.ShowRowErrors = False
        Me.dgv_vc_details.Size = New System.Drawing.Size(950, 519)
        Me.dgv_vc_details.TabIndex = 0
        Me.dgv_vc_details.TabStop = False
        '
        'frmShowContact
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(950, 519)
        Me.Controls.Add(Me.dgv_vc_details)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmShowContact"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Show Contact"
        CType(Me.dgv_vc_details, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents dgv_vc_details As DataGridView
End Class
