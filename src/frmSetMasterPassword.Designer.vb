<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetMasterPassword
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSetMasterPassword))
        Me.pnlSetPassword = New System.Windows.Forms.Panel
        Me.lblSetPasswordError = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtSetPasswordConfirmPassword = New System.Windows.Forms.TextBox
        Me.txtSetPasswordMasterPassword = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.pnlButtonBar = New System.Windows.Forms.Panel
        Me.cmdBack = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdNext = New System.Windows.Forms.Button
        Me.lblHeader = New System.Windows.Forms.Label
        Me.pnlPasswordOptions = New System.Windows.Forms.Panel
        Me.radChangeMasterPassword = New System.Windows.Forms.RadioButton
        Me.radRemoveMasterPassword = New System.Windows.Forms.RadioButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.pnlChangeMasterPassword = New System.Windows.Forms.Panel
        Me.lblChangePasswordError = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtChangePasswordConfirmPassword = New System.Windows.Forms.TextBox
        Me.txtChangePasswordOldPassword = New System.Windows.Forms.TextBox
        Me.txtChangePasswordNewPassword = New System.Windows.Forms.TextBox
        Me.pnlRemovePassword = New System.Windows.Forms.Panel
        Me.lblRemovePasswordError = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtRemovePasswordCurrentPassword = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.pnlSetPassword.SuspendLayout()
        Me.pnlButtonBar.SuspendLayout()
        Me.pnlPasswordOptions.SuspendLayout()
        Me.pnlChangeMasterPassword.SuspendLayout()
        Me.pnlRemovePassword.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlSetPassword
        '
        Me.pnlSetPassword.Controls.Add(Me.lblSetPasswordError)
        Me.pnlSetPassword.Controls.Add(Me.Label3)
        Me.pnlSetPassword.Controls.Add(Me.Label2)
        Me.pnlSetPassword.Controls.Add(Me.txtSetPasswordConfirmPassword)
        Me.pnlSetPassword.Controls.Add(Me.txtSetPasswordMasterPassword)
        Me.pnlSetPassword.Controls.Add(Me.Label1)
        Me.pnlSetPassword.Location = New System.Drawing.Point(505, 53)
        Me.pnlSetPassword.Name = "pnlSetPassword"
        Me.pnlSetPassword.Size = New System.Drawing.Size(165, 81)
        Me.pnlSetPassword.TabIndex = 2
        '
        'lblSetPasswordError
        '
        Me.lblSetPasswordError.ForeColor = System.Drawing.Color.Red
        Me.lblSetPasswordError.Location = New System.Drawing.Point(167, 169)
        Me.lblSetPasswordError.Name = "lblSetPasswordError"
        Me.lblSetPasswordError.Size = New System.Drawing.Size(353, 58)
        Me.lblSetPasswordError.TabIndex = 4
        Me.lblSetPasswordError.Text = "Error Label"
        Me.lblSetPasswordError.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 143)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Confirm password:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 115)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Master password:"
        '
        'txtSetPasswordConfirmPassword
        '
        Me.txtSetPasswordConfirmPassword.Location = New System.Drawing.Point(167, 140)
        Me.txtSetPasswordConfirmPassword.Name = "txtSetPasswordConfirmPassword"
        Me.txtSetPasswordConfirmPassword.Size = New System.Drawing.Size(353, 22)
        Me.txtSetPasswordConfirmPassword.TabIndex = 2
        Me.txtSetPasswordConfirmPassword.UseSystemPasswordChar = True
        '
        'txtSetPasswordMasterPassword
        '
        Me.txtSetPasswordMasterPassword.Location = New System.Drawing.Point(167, 112)
        Me.txtSetPasswordMasterPassword.Name = "txtSetPasswordMasterPassword"
        Me.txtSetPasswordMasterPassword.Size = New System.Drawing.Size(353, 22)
        Me.txtSetPasswordMasterPassword.TabIndex = 1
        Me.txtSetPasswordMasterPassword.UseSystemPasswordChar = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(508, 87)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'pnlButtonBar
        '
        Me.pnlButtonBar.Controls.Add(Me.cmdBack)
        Me.pnlButtonBar.Controls.Add(Me.cmdCancel)
        Me.pnlButtonBar.Controls.Add(Me.cmdNext)
        Me.pnlButtonBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtonBar.Location = New System.Drawing.Point(0, 313)
        Me.pnlButtonBar.Name = "pnlButtonBar"
        Me.pnlButtonBar.Size = New System.Drawing.Size(532, 50)
        Me.pnlButtonBar.TabIndex = 3
        '
        'cmdBack
        '
        Me.cmdBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdBack.Enabled = False
        Me.cmdBack.Location = New System.Drawing.Point(12, 15)
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.Size = New System.Drawing.Size(75, 23)
        Me.cmdBack.TabIndex = 4
        Me.cmdBack.Text = "< &Previous"
        Me.cmdBack.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(364, 15)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 3
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdNext
        '
        Me.cmdNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdNext.Location = New System.Drawing.Point(445, 15)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(75, 23)
        Me.cmdNext.TabIndex = 2
        Me.cmdNext.Text = "&Next >"
        Me.cmdNext.UseVisualStyleBackColor = True
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHeader.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.Location = New System.Drawing.Point(0, 0)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Padding = New System.Windows.Forms.Padding(10, 5, 10, 5)
        Me.lblHeader.Size = New System.Drawing.Size(532, 50)
        Me.lblHeader.TabIndex = 4
        Me.lblHeader.Text = "Header Label"
        Me.lblHeader.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlPasswordOptions
        '
        Me.pnlPasswordOptions.Controls.Add(Me.radChangeMasterPassword)
        Me.pnlPasswordOptions.Controls.Add(Me.radRemoveMasterPassword)
        Me.pnlPasswordOptions.Controls.Add(Me.Label4)
        Me.pnlPasswordOptions.Location = New System.Drawing.Point(505, 140)
        Me.pnlPasswordOptions.Name = "pnlPasswordOptions"
        Me.pnlPasswordOptions.Size = New System.Drawing.Size(151, 60)
        Me.pnlPasswordOptions.TabIndex = 5
        '
        'radChangeMasterPassword
        '
        Me.radChangeMasterPassword.AutoSize = True
        Me.radChangeMasterPassword.Location = New System.Drawing.Point(44, 43)
        Me.radChangeMasterPassword.Name = "radChangeMasterPassword"
        Me.radChangeMasterPassword.Size = New System.Drawing.Size(175, 17)
        Me.radChangeMasterPassword.TabIndex = 1
        Me.radChangeMasterPassword.TabStop = True
        Me.radChangeMasterPassword.Text = "Change the Master Password"
        Me.radChangeMasterPassword.UseVisualStyleBackColor = True
        '
        'radRemoveMasterPassword
        '
        Me.radRemoveMasterPassword.AutoSize = True
        Me.radRemoveMasterPassword.Location = New System.Drawing.Point(44, 66)
        Me.radRemoveMasterPassword.Name = "radRemoveMasterPassword"
        Me.radRemoveMasterPassword.Size = New System.Drawing.Size(175, 17)
        Me.radRemoveMasterPassword.TabIndex = 1
        Me.radRemoveMasterPassword.TabStop = True
        Me.radRemoveMasterPassword.Text = "Remove the Master Password"
        Me.radRemoveMasterPassword.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(261, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "A Master Password has been set. Do you want to:"
        '
        'pnlChangeMasterPassword
        '
        Me.pnlChangeMasterPassword.Controls.Add(Me.lblChangePasswordError)
        Me.pnlChangeMasterPassword.Controls.Add(Me.Label6)
        Me.pnlChangeMasterPassword.Controls.Add(Me.Label8)
        Me.pnlChangeMasterPassword.Controls.Add(Me.Label7)
        Me.pnlChangeMasterPassword.Controls.Add(Me.txtChangePasswordConfirmPassword)
        Me.pnlChangeMasterPassword.Controls.Add(Me.txtChangePasswordOldPassword)
        Me.pnlChangeMasterPassword.Controls.Add(Me.txtChangePasswordNewPassword)
        Me.pnlChangeMasterPassword.Location = New System.Drawing.Point(505, 206)
        Me.pnlChangeMasterPassword.Name = "pnlChangeMasterPassword"
        Me.pnlChangeMasterPassword.Size = New System.Drawing.Size(114, 61)
        Me.pnlChangeMasterPassword.TabIndex = 6
        '
        'lblChangePasswordError
        '
        Me.lblChangePasswordError.ForeColor = System.Drawing.Color.Red
        Me.lblChangePasswordError.Location = New System.Drawing.Point(168, 94)
        Me.lblChangePasswordError.Name = "lblChangePasswordError"
        Me.lblChangePasswordError.Size = New System.Drawing.Size(353, 58)
        Me.lblChangePasswordError.TabIndex = 9
        Me.lblChangePasswordError.Text = "Error Label"
        Me.lblChangePasswordError.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 68)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Confirm password:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(13, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(102, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Current password:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(13, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(86, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "New password:"
        '
        'txtChangePasswordConfirmPassword
        '
        Me.txtChangePasswordConfirmPassword.Location = New System.Drawing.Point(168, 65)
        Me.txtChangePasswordConfirmPassword.Name = "txtChangePasswordConfirmPassword"
        Me.txtChangePasswordConfirmPassword.Size = New System.Drawing.Size(353, 22)
        Me.txtChangePasswordConfirmPassword.TabIndex = 6
        Me.txtChangePasswordConfirmPassword.UseSystemPasswordChar = True
        '
        'txtChangePasswordOldPassword
        '
        Me.txtChangePasswordOldPassword.Location = New System.Drawing.Point(168, 9)
        Me.txtChangePasswordOldPassword.Name = "txtChangePasswordOldPassword"
        Me.txtChangePasswordOldPassword.Size = New System.Drawing.Size(353, 22)
        Me.txtChangePasswordOldPassword.TabIndex = 5
        Me.txtChangePasswordOldPassword.UseSystemPasswordChar = True
        '
        'txtChangePasswordNewPassword
        '
        Me.txtChangePasswordNewPassword.Location = New System.Drawing.Point(168, 37)
        Me.txtChangePasswordNewPassword.Name = "txtChangePasswordNewPassword"
        Me.txtChangePasswordNewPassword.Size = New System.Drawing.Size(353, 22)
        Me.txtChangePasswordNewPassword.TabIndex = 5
        Me.txtChangePasswordNewPassword.UseSystemPasswordChar = True
        '
        'pnlRemovePassword
        '
        Me.pnlRemovePassword.Controls.Add(Me.Label10)
        Me.pnlRemovePassword.Controls.Add(Me.lblRemovePasswordError)
        Me.pnlRemovePassword.Controls.Add(Me.Label9)
        Me.pnlRemovePassword.Controls.Add(Me.txtRemovePasswordCurrentPassword)
        Me.pnlRemovePassword.Location = New System.Drawing.Point(10, 60)
        Me.pnlRemovePassword.Name = "pnlRemovePassword"
        Me.pnlRemovePassword.Size = New System.Drawing.Size(470, 240)
        Me.pnlRemovePassword.TabIndex = 7
        '
        'lblRemovePasswordError
        '
        Me.lblRemovePasswordError.ForeColor = System.Drawing.Color.Red
        Me.lblRemovePasswordError.Location = New System.Drawing.Point(169, 152)
        Me.lblRemovePasswordError.Name = "lblRemovePasswordError"
        Me.lblRemovePasswordError.Size = New System.Drawing.Size(353, 58)
        Me.lblRemovePasswordError.TabIndex = 12
        Me.lblRemovePasswordError.Text = "Error Label"
        Me.lblRemovePasswordError.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(17, 127)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(102, 13)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Current password:"
        '
        'txtRemovePasswordCurrentPassword
        '
        Me.txtRemovePasswordCurrentPassword.Location = New System.Drawing.Point(172, 124)
        Me.txtRemovePasswordCurrentPassword.Name = "txtRemovePasswordCurrentPassword"
        Me.txtRemovePasswordCurrentPassword.Size = New System.Drawing.Size(353, 22)
        Me.txtRemovePasswordCurrentPassword.TabIndex = 10
        Me.txtRemovePasswordCurrentPassword.UseSystemPasswordChar = True
        '
        'Label10
        '
        Me.Label10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.Location = New System.Drawing.Point(17, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(438, 105)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = resources.GetString("Label10.Text")
        '
        'frmSetMasterPassword
        '
        Me.AcceptButton = Me.cmdNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(532, 363)
        Me.Controls.Add(Me.pnlRemovePassword)
        Me.Controls.Add(Me.pnlSetPassword)
        Me.Controls.Add(Me.pnlChangeMasterPassword)
        Me.Controls.Add(Me.pnlPasswordOptions)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.pnlButtonBar)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSetMasterPassword"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Master Password"
        Me.pnlSetPassword.ResumeLayout(False)
        Me.pnlSetPassword.PerformLayout()
        Me.pnlButtonBar.ResumeLayout(False)
        Me.pnlPasswordOptions.ResumeLayout(False)
        Me.pnlPasswordOptions.PerformLayout()
        Me.pnlChangeMasterPassword.ResumeLayout(False)
        Me.pnlChangeMasterPassword.PerformLayout()
        Me.pnlRemovePassword.ResumeLayout(False)
        Me.pnlRemovePassword.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlSetPassword As System.Windows.Forms.Panel
    Friend WithEvents lblSetPasswordError As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSetPasswordConfirmPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtSetPasswordMasterPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pnlButtonBar As System.Windows.Forms.Panel
    Friend WithEvents cmdBack As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents pnlPasswordOptions As System.Windows.Forms.Panel
    Friend WithEvents radChangeMasterPassword As System.Windows.Forms.RadioButton
    Friend WithEvents radRemoveMasterPassword As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pnlChangeMasterPassword As System.Windows.Forms.Panel
    Friend WithEvents lblChangePasswordError As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtChangePasswordConfirmPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtChangePasswordOldPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtChangePasswordNewPassword As System.Windows.Forms.TextBox
    Friend WithEvents pnlRemovePassword As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblRemovePasswordError As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtRemovePasswordCurrentPassword As System.Windows.Forms.TextBox
End Class
