<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddEquType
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
        Me.btnEqSave = New System.Windows.Forms.Button()
        Me.btnEqCancel = New System.Windows.Forms.Button()
        Me.txtAddEquType = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnEqSave
        '
        Me.btnEqSave.Location = New System.Drawing.Point(139, 45)
        Me.btnEqSave.Name = "btnEqSave"
        Me.btnEqSave.Size = New System.Drawing.Size(75, 23)
        Me.btnEqSave.TabIndex = 6
        Me.btnEqSave.Text = "Save"
        Me.btnEqSave.UseVisualStyleBackColor = True
        '
        'btnEqCancel
        '
        Me.btnEqCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnEqCancel.Location = New System.Drawing.Point(220, 45)
        Me.btnEqCancel.Name = "btnEqCancel"
        Me.btnEqCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnEqCancel.TabIndex = 7
        Me.btnEqCancel.Text = "Cancel"
        Me.btnEqCancel.UseVisualStyleBackColor = True
        '
        'txtAddEquType
        '
        Me.txtAddEquType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddEquType.Location = New System.Drawing.Point(108, 15)
        Me.txtAddEquType.Name = "txtAddEquType"
        Me.txtAddEquType.Size = New System.Drawing.Size(187, 20)
        Me.txtAddEquType.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Equipment Type :"
        '
        'frmAddEquType
        '
        Me.AcceptButton = Me.btnEqSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnEqCancel
        Me.ClientSize = New System.Drawing.Size(307, 80)
        Me.Controls.Add(Me.btnEqSave)
        Me.Controls.Add(Me.btnEqCancel)
        Me.Controls.Add(Me.txtAddEquType)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAddEquType"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Equipment Type"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnEqSave As Button
    Friend WithEvents btnEqCancel As Button
    Friend WithEvents txtAddEquType As TextBox
    Friend WithEvents Label1 As Label
End Class
