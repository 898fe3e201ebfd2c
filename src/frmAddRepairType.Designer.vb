<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddRepairType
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
        Me.btnReSave = New System.Windows.Forms.Button()
        Me.btnReCancel = New System.Windows.Forms.Button()
        Me.txtAddRepairType = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnReSave
        '
        Me.btnReSave.Location = New System.Drawing.Point(139, 45)
        Me.btnReSave.Name = "btnReSave"
        Me.btnReSave.Size = New System.Drawing.Size(75, 23)
        Me.btnReSave.TabIndex = 10
        Me.btnReSave.Text = "Save"
        Me.btnReSave.UseVisualStyleBackColor = True
        '
        'btnReCancel
        '
        Me.btnReCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnReCancel.Location = New System.Drawing.Point(220, 45)
        Me.btnReCancel.Name = "btnReCancel"
        Me.btnReCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnReCancel.TabIndex = 11
        Me.btnReCancel.Text = "Cancel"
        Me.btnReCancel.UseVisualStyleBackColor = True
        '
        'txtAddRepairType
        '
        Me.txtAddRepairType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddRepairType.Location = New System.Drawing.Point(89, 15)
        Me.txtAddRepairType.Name = "txtAddRepairType"
        Me.txtAddRepairType.Size = New System.Drawing.Size(206, 20)
        Me.txtAddRepairType.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Repair Type :"
        '
        'frmAddRepairType
        '
        Me.AcceptButton = Me.btnReSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnReCancel
        Me.ClientSize = New System.Drawing.Size(307, 80)
        Me.Controls.Add(Me.btnReSave)
        Me.Controls.Add(Me.btnReCancel)
        Me.Controls.Add(Me.txtAddRepairType)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAddRepairType"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Repair Type"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnReSave As Button
    Friend WithEvents btnReCancel As Button
    Friend WithEvents txtAddRepairType As TextBox
    Friend WithEvents Label1 As Label
End Class
