<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddBrand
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
        Me.btnBrandSave = New System.Windows.Forms.Button()
        Me.btnBrandCancel = New System.Windows.Forms.Button()
        Me.txtAddBrand = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnBrandSave
        '
        Me.btnBrandSave.Location = New System.Drawing.Point(139, 45)
        Me.btnBrandSave.Name = "btnBrandSave"
        Me.btnBrandSave.Size = New System.Drawing.Size(75, 23)
        Me.btnBrandSave.TabIndex = 10
        Me.btnBrandSave.Text = "Save"
        Me.btnBrandSave.UseVisualStyleBackColor = True
        '
        'btnBrandCancel
        '
        Me.btnBrandCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrandCancel.Location = New System.Drawing.Point(220, 45)
        Me.btnBrandCancel.Name = "btnBrandCancel"
        Me.btnBrandCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnBrandCancel.TabIndex = 11
        Me.btnBrandCancel.Text = "Cancel"
        Me.btnBrandCancel.UseVisualStyleBackColor = True
        '
        'txtAddBrand
        '
        Me.txtAddBrand.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddBrand.Location = New System.Drawing.Point(56, 15)
        Me.txtAddBrand.Name = "txtAddBrand"
        Me.txtAddBrand.Size = New System.Drawing.Size(239, 20)
        Me.txtAddBrand.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Brand:"
        '
        'frmAddBrand
        '
        Me.AcceptButton = Me.btnBrandSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnBrandCancel
        Me.ClientSize = New System.Drawing.Size(307, 80)
        Me.Controls.Add(Me.btnBrandSave)
        Me.Controls.Add(Me.btnBrandCancel)
        Me.Controls.Add(Me.txtAddBrand)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAddBrand"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Brand"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnBrandSave As Button
    Friend WithEvents btnBrandCancel As Button
    Friend WithEvents txtAddBrand As TextBox
    Friend WithEvents Label1 As Label
End Class
