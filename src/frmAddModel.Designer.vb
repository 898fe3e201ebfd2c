<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddModel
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
        Me.btnNmSave = New System.Windows.Forms.Button()
        Me.btnNmCancel = New System.Windows.Forms.Button()
        Me.txtAddModelNo = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnNmSave
        '
        Me.btnNmSave.Location = New System.Drawing.Point(139, 45)
        Me.btnNmSave.Name = "btnNmSave"
        Me.btnNmSave.Size = New System.Drawing.Size(75, 23)
        Me.btnNmSave.TabIndex = 10
        Me.btnNmSave.Text = "Save"
        Me.btnNmSave.UseVisualStyleBackColor = True
        '
        'btnNmCancel
        '
        Me.btnNmCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnNmCancel.Location = New System.Drawing.Point(220, 45)
        Me.btnNmCancel.Name = "btnNmCancel"
        Me.btnNmCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnNmCancel.TabIndex = 11
        Me.btnNmCancel.Text = "Cancel"
        Me.btnNmCancel.UseVisualStyleBackColor = True
        '
        'txtAddModelNo
        '
        Me.txtAddModelNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddModelNo.Location = New System.Drawing.Point(80, 15)
        Me.txtAddModelNo.Name = "txtAddModelNo"
        Me.txtAddModelNo.Size = New System.Drawing.Size(215, 20)
        Me.txtAddModelNo.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Model No. :"
        '
        'frmAddModel
        '
        Me.AcceptButton = Me.btnNmSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnNmCancel
        Me.ClientSize = New System.Drawing.Size(307, 80)
        Me.Controls.Add(Me.btnNmSave)
        Me.Controls.Add(Me.btnNmCancel)
        Me.Controls.Add(Me.txtAddModelNo)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAddModel"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Model"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnNmSave As Button
    Friend WithEvents btnNmCancel As Button
    Friend WithEvents txtAddModelNo As TextBox
    Friend WithEvents Label1 As Label
End Class
