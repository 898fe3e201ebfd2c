<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddSearchType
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
    Me.Label1 = New System.Windows.Forms.Label
    Me.txtAddSearch = New System.Windows.Forms.TextBox
    Me.btnSTSave = New System.Windows.Forms.Button
    Me.btnSTCancel = New System.Windows.Forms.Button
    Me.SuspendLayout()
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(12, 24)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(74, 13)
    Me.Label1.TabIndex = 0
    Me.Label1.Text = "Search Type :"
    '
    'txtAddSearch
    '
    Me.txtAddSearch.Location = New System.Drawing.Point(92, 21)
    Me.txtAddSearch.Name = "txtAddSearch"
    Me.txtAddSearch.Size = New System.Drawing.Size(217, 20)
    Me.txtAddSearch.TabIndex = 1
    '
    'btnSTSave
    '
    Me.btnSTSave.Location = New System.Drawing.Point(153, 56)
    Me.btnSTSave.Name = "btnSTSave"
    Me.btnSTSave.Size = New System.Drawing.Size(75, 23)
    Me.btnSTSave.TabIndex = 2
    Me.btnSTSave.Text = "&Save"
    Me.btnSTSave.UseVisualStyleBackColor = True
    '
    'btnSTCancel
    '
    Me.btnSTCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.btnSTCancel.Location = New System.Drawing.Point(234, 56)
    Me.btnSTCancel.Name = "btnSTCancel"
    Me.btnSTCancel.Size = New System.Drawing.Size(75, 23)
    Me.btnSTCancel.TabIndex = 3
    Me.btnSTCancel.Text = "&Cancel"
    Me.btnSTCancel.UseVisualStyleBackColor = True
    '
    'frmAddSearchType
    '
    Me.AcceptButton = Me.btnSTSave
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.CancelButton = Me.btnSTCancel
    Me.ClientSize = New System.Drawing.Size(321, 91)
    Me.Controls.Add(Me.btnSTCancel)
    Me.Controls.Add(Me.btnSTSave)
    Me.Controls.Add(Me.txtAddSearch)
    Me.Controls.Add(Me.Label1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "frmAddSearchType"
    Me.ShowIcon = False
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "New Search Type"
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents txtAddSearch As System.Windows.Forms.TextBox
  Friend WithEvents btnSTSave As System.Windows.Forms.Button
  Friend WithEvents btnSTCancel As System.Windows.Forms.Button
End Class
