Public Class frmSetMasterPassword

    'Handle movement between pages

    ''' <summary>
    ''' Pages of the wizard. currentPage decides what Next and Back do, so every panel switch
    ''' must set it too.
    ''' </summary>
    Private Enum WizardPages
        SetPassword
        ActionChoice
        RemovePassword
        ChangePassword
    End Enum
    Private currentPage As WizardPages

    Private Sub frmSetMasterPassword_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' IsNullOrEmpty treats both an unset and a blank stored setting as no password, so only
        ' the set-password page is offered.
        If String.IsNullOrEmpty(My.Settings.MasterPassword) Then
            'Show the password set panel
            pnlSetPassword.Dock = DockStyle.Fill
            ' The panels overlap in the designer. Bringing the docked panel to the front puts it
            ' above the others, and because docking is laid out from back to front, Fill then
            ' takes only the space left by the header and button bar.
            pnlSetPassword.BringToFront()
            'Set the appropriate form title
            lblHeader.Text = "Set Master Password"
            'Next is the only avaliable button
            cmdBack.Enabled = False
            currentPage = WizardPages.SetPassword
        Else
            'Show password options panel
            pnlPasswordOptions.Dock = DockStyle.Fill
            pnlPasswordOptions.BringToFront()
            'Set the appropriate form title
            lblHeader.Text = "Alter Master Password"
            cmdBack.Enabled = False
            ' Next stays disabled until an option is clicked, so the ActionChoice case in
            ' cmdNext_Click is normally reached with one option checked.
            cmdNext.Enabled = False
            ' These handlers are attached only on this path, once per load, because the
            ' set-password page has no choice to make.
            AddHandler radChangeMasterPassword.Click, AddressOf EnableNextButton
            AddHandler radRemoveMasterPassword.Click, AddressOf EnableNextButton
            currentPage = WizardPages.ActionChoice
        End If
    End Sub

    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        Select Case currentPage
            Case WizardPages.SetPassword
                '1. Set the Password and exit, if on the first page
                SetPassword()
            Case WizardPages.ActionChoice
                ' If neither option is checked, nothing changes and the wizard stays on
                ' ActionChoice.
                If radChangeMasterPassword.Checked = True Then
                    'Hide other fields
                    pnlPasswordOptions.Dock = DockStyle.None
                    'Show the change password panel
                    pnlChangeMasterPassword.Dock = DockStyle.Fill
                    pnlChangeMasterPassword.BringToFront()
                    'Set the appropriate form title
                    lblHeader.Text = "Change Master Password"
                    'Enable the Next and Back buttons
                    cmdBack.Enabled = True
                    cmdNext.Enabled = True
                    currentPage = WizardPages.ChangePassword
                ElseIf radRemoveMasterPassword.Checked = True Then
                    'Hide other fields
                    pnlPasswordOptions.Dock = DockStyle.None
                    'Show the remove password panel
                    pnlRemovePassword.Dock = DockStyle.Fill
                    pnlRemovePassword.BringToFront()
                    'Set the appropriate form title
                    lblHeader.Text = "Remove Master Password"
                    'Enable the Next and Back buttons
                    cmdBack.Enabled = True
                    cmdNext.Enabled = True
                    currentPage = WizardPages.RemovePassword
                End If
            Case WizardPages.ChangePassword
                '3. Change the Password and exit, if on the change password page
                ChangePassword()
            Case WizardPages.RemovePassword
                '3. Remove the Password and exit, if on the remove password page
                RemovePassword()
        End Select
    End Sub

    ''' <summary>
    ''' Back only acts on the change and remove pages. On SetPassword and ActionChoice it is
    ''' disabled and would do nothing.
    ''' </summary>
    Private Sub cmdBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBack.Click
        Select Case currentPage
            Case WizardPages.ChangePassword
                'Hide the current panel
                pnlChangeMasterPassword.Dock = DockStyle.None
                'Show choice panel
                pnlPasswordOptions.Dock = DockStyle.Fill
                pnlPasswordOptions.BringToFront()
                'Set the appropriate form title
                lblHeader.Text = "Alter Master Password"
                'Deselect radio buttons
                radChangeMasterPassword.Checked = False
                radRemoveMasterPassword.Checked = False
                'Disable the Next and Back buttons
                cmdBack.Enabled = False
                cmdNext.Enabled = False
                currentPage = WizardPages.ActionChoice
            Case WizardPages.RemovePassword
                'Hide the current panel
                pnlRemovePassword.Dock = DockStyle.None
                'Show choice panel
                pnlPasswordOptions.Dock = DockStyle.Fill
                pnlPasswordOptions.BringToFront()
                'Set the appropriate form title
                lblHeader.Text = "Alter Master Password"
                'Deselect radio buttons
                radChangeMasterPassword.Checked = False
                radRemoveMasterPassword.Checked = False
                'Disable the Next and Back buttons
                cmdBack.Enabled = False
                cmdNext.Enabled = False
                currentPage = WizardPages.ActionChoice
        End Select
    End Sub

    Private Sub EnableNextButton()
        'Enable the Next button
        cmdNext.Enabled = True
    End Sub

    ''' <summary>
    ''' String.Equals compares ordinally and case-sensitively, so the entry must equal mp.Password
    ''' exactly. A wrong entry clears only this box and leaves the dialog open.
    ''' </summary>
    Private Sub RemovePassword()
        'Get the current password
        If String.Equals(mp.Password, txtRemovePasswordCurrentPassword.Text) = False Then
            'Alert the user to the failure to enter the current password correctly
            lblRemovePasswordError.Text = "The current password was incorrect. Please try again."
            ' The label stays visible on later attempts, and its text is replaced each time.
            lblRemovePasswordError.Visible = True
            'Clear the entry fields
            txtRemovePasswordCurrentPassword.ResetText()
            txtRemovePasswordCurrentPassword.Focus()
            Exit Sub
        End If
        'Remove the Master Password from the Settings
        mp.ClearMasterPassword()
        'Exit the wizard
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Checks run in order: current password, then match, then blank. The first failure shows its
    ''' message and keeps the dialog open. Empty new and confirm boxes pass the match test and are
    ''' caught by the blank check, so only the new box's length needs testing.
    ''' </summary>
    Private Sub ChangePassword()
        'Has the current password been entered correctly?
        If String.Equals(mp.Password, txtChangePasswordOldPassword.Text) = False Then
            'No, so alert the user to the failure to enter the current password correctly
            lblChangePasswordError.Text = "The current password was incorrect. Please try again."
            lblChangePasswordError.Visible = True
            'Clear the entry fields
            txtChangePasswordOldPassword.ResetText()
            txtChangePasswordOldPassword.Focus()
            Exit Sub
        End If
        'Have the new passwords been entered correctly?
        If String.Equals(txtChangePasswordNewPassword.Text, txtChangePasswordConfirmPassword.Text) = False Then
            'No, so alert the user that the passwords don't match
            lblChangePasswordError.Text = "The entered passwords do not match. Please try again."
            lblChangePasswordError.Visible = True
            'Clear the entry fields
            txtChangePasswordConfirmPassword.ResetText()
            txtChangePasswordNewPassword.ResetText()
            txtChangePasswordNewPassword.Focus()
            Exit Sub
        End If
        'If no password is entered, inform the user
        If txtChangePasswordNewPassword.TextLength = 0 Then
            'Alert the user that the password cannot be blank
            lblChangePasswordError.Text = "The Master Password cannot be blank. Please enter a password and try again."
            lblChangePasswordError.Visible = True
            'Clear the entry fields
            txtChangePasswordConfirmPassword.ResetText()
            txtChangePasswordNewPassword.ResetText()
            txtChangePasswordNewPassword.Focus()
            Exit Sub
        End If
        'Change the password and exit
        mp.ChangeMasterPassword(txtChangePasswordNewPassword.Text)
        ' OK is returned only after every check has passed and the change has been made.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Same order as ChangePassword without the current-password check: match first, then blank, so
    ''' two empty boxes get the blank message.
    ''' </summary>
    Private Sub SetPassword()
        'Have the new passwords been entered correctly?
        If String.Equals(txtSetPasswordMasterPassword.Text, txtSetPasswordConfirmPassword.Text) = False Then
            'No, so alert the user that the passwords don't match
            lblSetPasswordError.Text = "The entered passwords do not match. Please try again."
            lblSetPasswordError.Visible = True
            'Clear the entry fields
            txtSetPasswordConfirmPassword.ResetText()
            txtSetPasswordMasterPassword.ResetText()
            txtSetPasswordMasterPassword.Focus()
            Exit Sub
        End If
        'If no password is entered, inform the user
        If txtSetPasswordMasterPassword.TextLength = 0 Then
            'Alert the user that the password cannot be blank
            lblSetPasswordError.Text = "The Master Password cannot be blank. Please enter a password and try again."
            lblSetPasswordError.Visible = True
            'Clear the entry fields
            txtSetPasswordConfirmPassword.ResetText()
            txtSetPasswordMasterPassword.ResetText()
            txtSetPasswordMasterPassword.Focus()
            Exit Sub
        End If
        'Add the new password
        mp.SetMasterPassword(txtSetPasswordMasterPassword.Text)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Dispose()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Dispose()
    End Sub
End Class
